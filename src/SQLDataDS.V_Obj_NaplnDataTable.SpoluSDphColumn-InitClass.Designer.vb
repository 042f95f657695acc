Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet

    Partial Public Class V_Obj_NaplnDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_Obj_NaplnRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpoluSDphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpoluSDph
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpoluDphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpoluDph
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpoluBezDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpoluBezDPH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumRokMesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumRokMes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumRokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumRok
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumRokTyzdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumRokTyzd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumRokQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumRokQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiac
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRok
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpolSkratkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpolSkratka
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpolCelyNazovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpolCelyNazov
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpol
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OjbDAgaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOjbDAga
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjVnaAGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjVnaAGA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZakazkaOdkialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZakazkaOdkial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZakOdkialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZakOdkial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VPrMJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPrMJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VPrHMZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPrHMZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodObjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodObj
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RokPohodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRokPohoda
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CisZakTPV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCisZakTPV1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spol_T_Cis_DruhObjDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpol_T_Cis_DruhObjD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CisZakTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCisZakTPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_Obj_NaplnRow
            Get
                Return CType(Me.Rows(index), V_Obj_NaplnRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Obj_NaplnRowChanging As V_Obj_NaplnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Obj_NaplnRowChanged As V_Obj_NaplnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Obj_NaplnRowDeleting As V_Obj_NaplnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Obj_NaplnRowDeleted As V_Obj_NaplnRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_Obj_NaplnRow(ByVal row As V_Obj_NaplnRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_Obj_NaplnRow( _
                    ByVal CisloZak As String,  _
                    ByVal Cislo As String,  _
                    ByVal SText As String,  _
                    ByVal Datum As Date,  _
                    ByVal DatOd As Date,  _
                    ByVal DatDo As Date,  _
                    ByVal DatDod As Date,  _
                    ByVal RefAD As Long,  _
                    ByVal Firma As String,  _
                    ByVal Pdoklad As String,  _
                    ByVal Pozn As String,  _
                    ByVal Pozn2 As String,  _
                    ByVal Kc0 As Decimal,  _
                    ByVal Kc1 As Decimal,  _
                    ByVal KcDPH1 As Decimal,  _
                    ByVal Kc2 As Decimal,  _
                    ByVal KcDPH2 As Decimal,  _
                    ByVal Kc3 As Decimal,  _
                    ByVal KcDPH3 As Decimal,  _
                    ByVal Vyrizeno As Boolean,  _
                    ByVal BDodano As Boolean,  _
                    ByVal DatSave As Date,  _
                    ByVal DatStorn As Date,  _
                    ByVal RelTPObj As Integer,  _
                    ByVal TypObj As String,  _
                    ByVal DruhObj As Integer,  _
                    ByVal DruhPopis As String,  _
                    ByVal DruhObjDPopis As String,  _
                    ByVal SpoluSDph As Decimal,  _
                    ByVal SpoluDph As Decimal,  _
                    ByVal SpoluBezDPH As Decimal,  _
                    ByVal DatumRokMes As String,  _
                    ByVal DatumRok As Integer,  _
                    ByVal DatumRokTyzd As String,  _
                    ByVal DatumRokQ As String,  _
                    ByVal Mesiac As String,  _
                    ByVal Rok As Integer,  _
                    ByVal Pocet As Integer,  _
                    ByVal SpolSkratka As String,  _
                    ByVal SpolCelyNazov As String,  _
                    ByVal Spol As Integer,  _
                    ByVal OjbDAga As String,  _
                    ByVal ObjVnaAGA As String,  _
                    ByVal ZakazkaOdkial As Integer,  _
                    ByVal ZakOdkial As String,  _
                    ByVal VPrMJ As Decimal,  _
                    ByVal VPrHMZ As Decimal,  _
                    ByVal ID As Long,  _
                    ByVal KodObj As Long,  _
                    ByVal RokPohoda As Integer,  _
                    ByVal CisZakTPV1 As String,  _
                    ByVal Spol_T_Cis_DruhObjD As Integer,  _
                    ByVal CisZakTPV As String) As V_Obj_NaplnRow
            Dim rowV_Obj_NaplnRow As V_Obj_NaplnRow = CType(Me.NewRow, V_Obj_NaplnRow)
            Dim columnValuesArray() As Object = New Object() {CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, Pdoklad, Pozn, Pozn2, Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, DatStorn, RelTPObj, TypObj, DruhObj, DruhPopis, DruhObjDPopis, SpoluSDph, SpoluDph, SpoluBezDPH, DatumRokMes, DatumRok, DatumRokTyzd, DatumRokQ, Mesiac, Rok, Pocet, SpolSkratka, SpolCelyNazov, Spol, OjbDAga, ObjVnaAGA, ZakazkaOdkial, ZakOdkial, VPrMJ, VPrHMZ, ID, KodObj, RokPohoda, CisZakTPV1, Spol_T_Cis_DruhObjD, CisZakTPV}
            rowV_Obj_NaplnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_Obj_NaplnRow)
            Return rowV_Obj_NaplnRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKodObj(ByVal KodObj As Long) As V_Obj_NaplnRow
            Return CType(Me.Rows.Find(New Object() {KodObj}), V_Obj_NaplnRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_Obj_NaplnDataTable = CType(MyBase.Clone, V_Obj_NaplnDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_Obj_NaplnDataTable()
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
            Me.columnOjbDAga = MyBase.Columns("OjbDAga")
            Me.columnObjVnaAGA = MyBase.Columns("ObjVnaAGA")
            Me.columnZakazkaOdkial = MyBase.Columns("ZakazkaOdkial")
            Me.columnZakOdkial = MyBase.Columns("ZakOdkial")
            Me.columnVPrMJ = MyBase.Columns("VPrMJ")
            Me.columnVPrHMZ = MyBase.Columns("VPrHMZ")
            Me.columnID = MyBase.Columns("ID")
            Me.columnKodObj = MyBase.Columns("KodObj")
            Me.columnRokPohoda = MyBase.Columns("RokPohoda")
            Me.columnCisZakTPV1 = MyBase.Columns("CisZakTPV1")
            Me.columnSpol_T_Cis_DruhObjD = MyBase.Columns("Spol_T_Cis_DruhObjD")
            Me.columnCisZakTPV = MyBase.Columns("CisZakTPV")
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
            Me.columnOjbDAga = New Global.System.Data.DataColumn("OjbDAga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOjbDAga)
            Me.columnObjVnaAGA = New Global.System.Data.DataColumn("ObjVnaAGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjVnaAGA)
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
            Me.columnCisZakTPV1 = New Global.System.Data.DataColumn("CisZakTPV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisZakTPV1)
            Me.columnSpol_T_Cis_DruhObjD = New Global.System.Data.DataColumn("Spol_T_Cis_DruhObjD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpol_T_Cis_DruhObjD)
            Me.columnCisZakTPV = New Global.System.Data.DataColumn("CisZakTPV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisZakTPV)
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
            Me.columnOjbDAga.ReadOnly = true
            Me.columnOjbDAga.MaxLength = 50
            Me.columnObjVnaAGA.ReadOnly = true
            Me.columnObjVnaAGA.MaxLength = 50
            Me.columnZakOdkial.MaxLength = 50
            Me.columnKodObj.AllowDBNull = false
            Me.columnKodObj.Unique = true
            Me.columnCisZakTPV1.ReadOnly = true
            Me.columnCisZakTPV1.MaxLength = 50
            Me.columnCisZakTPV.MaxLength = 50
        End Sub

    End Class

End Class
