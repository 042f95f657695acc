Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ObjD_VyhodnotenieDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ObjD_VyhodnotenieRow)
        
        Private columnCisloZak As Global.System.Data.DataColumn
        
        Private columnCislo As Global.System.Data.DataColumn
        
        Private columnSText As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnDatOd As Global.System.Data.DataColumn
        
        Private columnDatDo As Global.System.Data.DataColumn
        
        Private columnDatDod As Global.System.Data.DataColumn
        
        Private columnRefAD As Global.System.Data.DataColumn
        
        Private columnFirma As Global.System.Data.DataColumn
        
        Private columnPdoklad As Global.System.Data.DataColumn
        
        Private columnPozn As Global.System.Data.DataColumn
        
        Private columnPozn2 As Global.System.Data.DataColumn
        
        Private columnCisloZakTPV As Global.System.Data.DataColumn
        
        Private columnZakOdkial As Global.System.Data.DataColumn
        
        Private columnZakazkaOdkial As Global.System.Data.DataColumn
        
        Private columnOjbDAga As Global.System.Data.DataColumn
        
        Private columnObjVnaAGA As Global.System.Data.DataColumn
        
        Private columnSpol As Global.System.Data.DataColumn
        
        Private columnSpolCelyNazov As Global.System.Data.DataColumn
        
        Private columnSpolSkratka As Global.System.Data.DataColumn
        
        Private columnMesiac As Global.System.Data.DataColumn
        
        Private columnRok As Global.System.Data.DataColumn
        
        Private columnPocet As Global.System.Data.DataColumn
        
        Private columnDatumRokQ As Global.System.Data.DataColumn
        
        Private columnDatumRokTyzd As Global.System.Data.DataColumn
        
        Private columnDatumRok As Global.System.Data.DataColumn
        
        Private columnDatumRokMes As Global.System.Data.DataColumn
        
        Private columnSpoluBezDPH As Global.System.Data.DataColumn
        
        Private columnSpoluDph As Global.System.Data.DataColumn
        
        Private columnSpoluSDph As Global.System.Data.DataColumn
        
        Private columnDruhObjDPopis As Global.System.Data.DataColumn
        
        Private columnDruhPopis As Global.System.Data.DataColumn
        
        Private columnDruhObj As Global.System.Data.DataColumn
        
        Private columnTypObj As Global.System.Data.DataColumn
        
        Private columnRelTPObj As Global.System.Data.DataColumn
        
        Private columnDatStorn As Global.System.Data.DataColumn
        
        Private columnDatSave As Global.System.Data.DataColumn
        
        Private columnBDodano As Global.System.Data.DataColumn
        
        Private columnVyrizeno As Global.System.Data.DataColumn
        
        Private columnKcDPH3 As Global.System.Data.DataColumn
        
        Private columnKc3 As Global.System.Data.DataColumn
        
        Private columnKcDPH2 As Global.System.Data.DataColumn
        
        Private columnKc2 As Global.System.Data.DataColumn
        
        Private columnKcDPH1 As Global.System.Data.DataColumn
        
        Private columnKc1 As Global.System.Data.DataColumn
        
        Private columnKc0 As Global.System.Data.DataColumn
        
        Private columnSumaVydMat As Global.System.Data.DataColumn
        
        Private columnSumaOper As Global.System.Data.DataColumn
        
        Private columnFaSpoluBezDPH As Global.System.Data.DataColumn
        
        Private columnDatDodFakt As Global.System.Data.DataColumn
        
        Private columnVPrMJ As Global.System.Data.DataColumn
        
        Private columnVPrHMZ As Global.System.Data.DataColumn
        
        Private columnHodinyOper As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnKodObj As Global.System.Data.DataColumn
        
        Private columnSumPrijemky As Global.System.Data.DataColumn
        
        Private columnRokPohoda As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ObjD_VyhodnotenieRowChanging As V_ObjD_VyhodnotenieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ObjD_VyhodnotenieRowChanged As V_ObjD_VyhodnotenieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ObjD_VyhodnotenieRowDeleting As V_ObjD_VyhodnotenieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ObjD_VyhodnotenieRowDeleted As V_ObjD_VyhodnotenieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_ObjD_VyhodnotenieRow(ByVal row As V_ObjD_VyhodnotenieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ObjD_VyhodnotenieRow(ByVal CisloZak As String, ByVal Cislo As String, ByVal SText As String, ByVal Datum As Date, ByVal DatOd As Date, ByVal DatDo As Date, ByVal DatDod As Date, ByVal RefAD As Long, ByVal Firma As String, ByVal Pdoklad As String, ByVal Pozn As String, ByVal Pozn2 As String, ByVal CisloZakTPV As String, ByVal ZakOdkial As String, ByVal ZakazkaOdkial As Integer, ByVal OjbDAga As String, ByVal ObjVnaAGA As String, ByVal Spol As Integer, ByVal SpolCelyNazov As String, ByVal SpolSkratka As String, ByVal Mesiac As String, ByVal Rok As Integer, ByVal Pocet As Integer, ByVal DatumRokQ As String, ByVal DatumRokTyzd As String, ByVal DatumRok As Integer, ByVal DatumRokMes As String, ByVal SpoluBezDPH As Decimal, ByVal SpoluDph As Decimal, ByVal SpoluSDph As Decimal, ByVal DruhObjDPopis As String, ByVal DruhPopis As String, ByVal DruhObj As Integer, ByVal TypObj As String, ByVal RelTPObj As Integer, ByVal DatStorn As Date, ByVal DatSave As Date, ByVal BDodano As Boolean, ByVal Vyrizeno As Boolean, ByVal KcDPH3 As Decimal, ByVal Kc3 As Decimal, ByVal KcDPH2 As Decimal, ByVal Kc2 As Decimal, ByVal KcDPH1 As Decimal, ByVal Kc1 As Decimal, ByVal Kc0 As Decimal, ByVal SumaVydMat As Decimal, ByVal SumaOper As Decimal, ByVal FaSpoluBezDPH As Decimal, ByVal DatDodFakt As Date, ByVal VPrMJ As Decimal, ByVal VPrHMZ As Decimal, ByVal HodinyOper As Double, ByVal ID As Long, ByVal KodObj As Long, ByVal SumPrijemky As Decimal, ByVal RokPohoda As Integer) As V_ObjD_VyhodnotenieRow
            Dim rowV_ObjD_VyhodnotenieRow As V_ObjD_VyhodnotenieRow = CType(Me.NewRow,V_ObjD_VyhodnotenieRow)
            Dim columnValuesArray() As Object = New Object() {CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, Pdoklad, Pozn, Pozn2, CisloZakTPV, ZakOdkial, ZakazkaOdkial, OjbDAga, ObjVnaAGA, Spol, SpolCelyNazov, SpolSkratka, Mesiac, Rok, Pocet, DatumRokQ, DatumRokTyzd, DatumRok, DatumRokMes, SpoluBezDPH, SpoluDph, SpoluSDph, DruhObjDPopis, DruhPopis, DruhObj, TypObj, RelTPObj, DatStorn, DatSave, BDodano, Vyrizeno, KcDPH3, Kc3, KcDPH2, Kc2, KcDPH1, Kc1, Kc0, SumaVydMat, SumaOper, FaSpoluBezDPH, DatDodFakt, VPrMJ, VPrHMZ, HodinyOper, ID, KodObj, SumPrijemky, RokPohoda}
            rowV_ObjD_VyhodnotenieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ObjD_VyhodnotenieRow)
            Return rowV_ObjD_VyhodnotenieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKodObj(ByVal KodObj As Long) As V_ObjD_VyhodnotenieRow
            Return CType(Me.Rows.Find(New Object() {KodObj}),V_ObjD_VyhodnotenieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ObjD_VyhodnotenieDataTable = CType(MyBase.Clone,V_ObjD_VyhodnotenieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ObjD_VyhodnotenieDataTable()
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
            Me.columnCisloZakTPV = MyBase.Columns("CisloZakTPV")
            Me.columnZakOdkial = MyBase.Columns("ZakOdkial")
            Me.columnZakazkaOdkial = MyBase.Columns("ZakazkaOdkial")
            Me.columnOjbDAga = MyBase.Columns("OjbDAga")
            Me.columnObjVnaAGA = MyBase.Columns("ObjVnaAGA")
            Me.columnSpol = MyBase.Columns("Spol")
            Me.columnSpolCelyNazov = MyBase.Columns("SpolCelyNazov")
            Me.columnSpolSkratka = MyBase.Columns("SpolSkratka")
            Me.columnMesiac = MyBase.Columns("Mesiac")
            Me.columnRok = MyBase.Columns("Rok")
            Me.columnPocet = MyBase.Columns("Pocet")
            Me.columnDatumRokQ = MyBase.Columns("DatumRokQ")
            Me.columnDatumRokTyzd = MyBase.Columns("DatumRokTyzd")
            Me.columnDatumRok = MyBase.Columns("DatumRok")
            Me.columnDatumRokMes = MyBase.Columns("DatumRokMes")
            Me.columnSpoluBezDPH = MyBase.Columns("SpoluBezDPH")
            Me.columnSpoluDph = MyBase.Columns("SpoluDph")
            Me.columnSpoluSDph = MyBase.Columns("SpoluSDph")
            Me.columnDruhObjDPopis = MyBase.Columns("DruhObjDPopis")
            Me.columnDruhPopis = MyBase.Columns("DruhPopis")
            Me.columnDruhObj = MyBase.Columns("DruhObj")
            Me.columnTypObj = MyBase.Columns("TypObj")
            Me.columnRelTPObj = MyBase.Columns("RelTPObj")
            Me.columnDatStorn = MyBase.Columns("DatStorn")
            Me.columnDatSave = MyBase.Columns("DatSave")
            Me.columnBDodano = MyBase.Columns("BDodano")
            Me.columnVyrizeno = MyBase.Columns("Vyrizeno")
            Me.columnKcDPH3 = MyBase.Columns("KcDPH3")
            Me.columnKc3 = MyBase.Columns("Kc3")
            Me.columnKcDPH2 = MyBase.Columns("KcDPH2")
            Me.columnKc2 = MyBase.Columns("Kc2")
            Me.columnKcDPH1 = MyBase.Columns("KcDPH1")
            Me.columnKc1 = MyBase.Columns("Kc1")
            Me.columnKc0 = MyBase.Columns("Kc0")
            Me.columnSumaVydMat = MyBase.Columns("SumaVydMat")
            Me.columnSumaOper = MyBase.Columns("SumaOper")
            Me.columnFaSpoluBezDPH = MyBase.Columns("FaSpoluBezDPH")
            Me.columnDatDodFakt = MyBase.Columns("DatDodFakt")
            Me.columnVPrMJ = MyBase.Columns("VPrMJ")
            Me.columnVPrHMZ = MyBase.Columns("VPrHMZ")
            Me.columnHodinyOper = MyBase.Columns("HodinyOper")
            Me.columnID = MyBase.Columns("ID")
            Me.columnKodObj = MyBase.Columns("KodObj")
            Me.columnSumPrijemky = MyBase.Columns("SumPrijemky")
            Me.columnRokPohoda = MyBase.Columns("RokPohoda")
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
            Me.columnCisloZakTPV = New Global.System.Data.DataColumn("CisloZakTPV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloZakTPV)
            Me.columnZakOdkial = New Global.System.Data.DataColumn("ZakOdkial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZakOdkial)
            Me.columnZakazkaOdkial = New Global.System.Data.DataColumn("ZakazkaOdkial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZakazkaOdkial)
            Me.columnOjbDAga = New Global.System.Data.DataColumn("OjbDAga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOjbDAga)
            Me.columnObjVnaAGA = New Global.System.Data.DataColumn("ObjVnaAGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjVnaAGA)
            Me.columnSpol = New Global.System.Data.DataColumn("Spol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpol)
            Me.columnSpolCelyNazov = New Global.System.Data.DataColumn("SpolCelyNazov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpolCelyNazov)
            Me.columnSpolSkratka = New Global.System.Data.DataColumn("SpolSkratka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpolSkratka)
            Me.columnMesiac = New Global.System.Data.DataColumn("Mesiac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiac)
            Me.columnRok = New Global.System.Data.DataColumn("Rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRok)
            Me.columnPocet = New Global.System.Data.DataColumn("Pocet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocet)
            Me.columnDatumRokQ = New Global.System.Data.DataColumn("DatumRokQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokQ)
            Me.columnDatumRokTyzd = New Global.System.Data.DataColumn("DatumRokTyzd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokTyzd)
            Me.columnDatumRok = New Global.System.Data.DataColumn("DatumRok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRok)
            Me.columnDatumRokMes = New Global.System.Data.DataColumn("DatumRokMes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokMes)
            Me.columnSpoluBezDPH = New Global.System.Data.DataColumn("SpoluBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluBezDPH)
            Me.columnSpoluDph = New Global.System.Data.DataColumn("SpoluDph", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluDph)
            Me.columnSpoluSDph = New Global.System.Data.DataColumn("SpoluSDph", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluSDph)
            Me.columnDruhObjDPopis = New Global.System.Data.DataColumn("DruhObjDPopis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhObjDPopis)
            Me.columnDruhPopis = New Global.System.Data.DataColumn("DruhPopis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhPopis)
            Me.columnDruhObj = New Global.System.Data.DataColumn("DruhObj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhObj)
            Me.columnTypObj = New Global.System.Data.DataColumn("TypObj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypObj)
            Me.columnRelTPObj = New Global.System.Data.DataColumn("RelTPObj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelTPObj)
            Me.columnDatStorn = New Global.System.Data.DataColumn("DatStorn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatStorn)
            Me.columnDatSave = New Global.System.Data.DataColumn("DatSave", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSave)
            Me.columnBDodano = New Global.System.Data.DataColumn("BDodano", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDodano)
            Me.columnVyrizeno = New Global.System.Data.DataColumn("Vyrizeno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVyrizeno)
            Me.columnKcDPH3 = New Global.System.Data.DataColumn("KcDPH3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH3)
            Me.columnKc3 = New Global.System.Data.DataColumn("Kc3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc3)
            Me.columnKcDPH2 = New Global.System.Data.DataColumn("KcDPH2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH2)
            Me.columnKc2 = New Global.System.Data.DataColumn("Kc2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc2)
            Me.columnKcDPH1 = New Global.System.Data.DataColumn("KcDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH1)
            Me.columnKc1 = New Global.System.Data.DataColumn("Kc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc1)
            Me.columnKc0 = New Global.System.Data.DataColumn("Kc0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc0)
            Me.columnSumaVydMat = New Global.System.Data.DataColumn("SumaVydMat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumaVydMat)
            Me.columnSumaOper = New Global.System.Data.DataColumn("SumaOper", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumaOper)
            Me.columnFaSpoluBezDPH = New Global.System.Data.DataColumn("FaSpoluBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaSpoluBezDPH)
            Me.columnDatDodFakt = New Global.System.Data.DataColumn("DatDodFakt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDodFakt)
            Me.columnVPrMJ = New Global.System.Data.DataColumn("VPrMJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPrMJ)
            Me.columnVPrHMZ = New Global.System.Data.DataColumn("VPrHMZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPrHMZ)
            Me.columnHodinyOper = New Global.System.Data.DataColumn("HodinyOper", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHodinyOper)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnKodObj = New Global.System.Data.DataColumn("KodObj", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodObj)
            Me.columnSumPrijemky = New Global.System.Data.DataColumn("SumPrijemky", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumPrijemky)
            Me.columnRokPohoda = New Global.System.Data.DataColumn("RokPohoda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRokPohoda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKodObj}, true))
            Me.columnCisloZak.MaxLength = 50
            Me.columnCislo.MaxLength = 50
            Me.columnSText.MaxLength = 250
            Me.columnFirma.MaxLength = 255
            Me.columnPdoklad.MaxLength = 50
            Me.columnPozn.MaxLength = 2147483647
            Me.columnPozn2.MaxLength = 2147483647
            Me.columnCisloZakTPV.MaxLength = 10
            Me.columnZakOdkial.MaxLength = 50
            Me.columnOjbDAga.MaxLength = 50
            Me.columnObjVnaAGA.MaxLength = 50
            Me.columnSpolCelyNazov.MaxLength = 100
            Me.columnSpolSkratka.MaxLength = 50
            Me.columnMesiac.ReadOnly = true
            Me.columnMesiac.MaxLength = 6
            Me.columnRok.ReadOnly = true
            Me.columnPocet.ReadOnly = true
            Me.columnDatumRokQ.ReadOnly = true
            Me.columnDatumRokQ.MaxLength = 7
            Me.columnDatumRokTyzd.ReadOnly = true
            Me.columnDatumRokTyzd.MaxLength = 8
            Me.columnDatumRok.ReadOnly = true
            Me.columnDatumRokMes.ReadOnly = true
            Me.columnDatumRokMes.MaxLength = 7
            Me.columnDruhObjDPopis.MaxLength = 50
            Me.columnDruhPopis.MaxLength = 50
            Me.columnTypObj.MaxLength = 50
            Me.columnSumaVydMat.ReadOnly = true
            Me.columnSumaOper.ReadOnly = true
            Me.columnFaSpoluBezDPH.ReadOnly = true
            Me.columnDatDodFakt.ReadOnly = true
            Me.columnVPrMJ.ReadOnly = true
            Me.columnVPrHMZ.ReadOnly = true
            Me.columnHodinyOper.ReadOnly = true
            Me.columnKodObj.AllowDBNull = false
            Me.columnKodObj.Unique = true
            Me.columnSumPrijemky.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_ObjD_VyhodnotenieRow() As V_ObjD_VyhodnotenieRow
            Return CType(Me.NewRow,V_ObjD_VyhodnotenieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_ObjD_VyhodnotenieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_ObjD_VyhodnotenieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_ObjD_VyhodnotenieRowChanged(Me, New V_ObjD_VyhodnotenieRowChangeEvent(CType(e.Row,V_ObjD_VyhodnotenieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_ObjD_VyhodnotenieRowChanging(Me, New V_ObjD_VyhodnotenieRowChangeEvent(CType(e.Row,V_ObjD_VyhodnotenieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_ObjD_VyhodnotenieRowDeleted(Me, New V_ObjD_VyhodnotenieRowChangeEvent(CType(e.Row,V_ObjD_VyhodnotenieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_ObjD_VyhodnotenieRowDeleting(Me, New V_ObjD_VyhodnotenieRowChangeEvent(CType(e.Row,V_ObjD_VyhodnotenieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_ObjD_VyhodnotenieRow(ByVal row As V_ObjD_VyhodnotenieRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
