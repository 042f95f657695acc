Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_Obj_PrikazyDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_Obj_PrikazyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PdokladColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPdoklad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoznColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPozn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pozn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPozn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kc0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKc0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KcDPH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKcDPH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KcDPH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKcDPH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KcDPH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKcDPH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VyrizenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVyrizeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BDodanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDodano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatSaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatStornColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatStorn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZavodSkratkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZavodSkratka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RelTPObjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelTPObj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypObjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypObj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DruhObjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDruhObj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DruhPopisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDruhPopis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DruhObjDPopisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDruhObjDPopis
            End Get
        End Property
        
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
        Public ReadOnly Property PocetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_Obj_PrikazyRow
            Get
                Return CType(Me.Rows(index),V_Obj_PrikazyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Obj_PrikazyRowChanging As V_Obj_PrikazyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Obj_PrikazyRowChanged As V_Obj_PrikazyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Obj_PrikazyRowDeleting As V_Obj_PrikazyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Obj_PrikazyRowDeleted As V_Obj_PrikazyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_Obj_PrikazyRow(ByVal row As V_Obj_PrikazyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_Obj_PrikazyRow( _
                    ByVal Prikaz As String,  _
                    ByVal Termin As Date,  _
                    ByVal DatV As Date,  _
                    ByVal DatK As Date,  _
                    ByVal Schv As String,  _
                    ByVal Hod As Decimal,  _
                    ByVal Hods As Decimal,  _
                    ByVal Roz As Decimal,  _
                    ByVal CenaM As Decimal,  _
                    ByVal Pop As String,  _
                    ByVal KodObj As String,  _
                    ByVal Zavod As String,  _
                    ByVal ID As String,  _
                    ByVal CisloZak As Date,  _
                    ByVal Cislo As Date,  _
                    ByVal SText As Date,  _
                    ByVal Datum As Date,  _
                    ByVal DatOd As Long,  _
                    ByVal DatDo As String,  _
                    ByVal DatDod As String,  _
                    ByVal RefAD As String,  _
                    ByVal Firma As String,  _
                    ByVal Pdoklad As Decimal,  _
                    ByVal Pozn As Decimal,  _
                    ByVal Pozn2 As Decimal,  _
                    ByVal Kc0 As Decimal,  _
                    ByVal Kc1 As Decimal,  _
                    ByVal KcDPH1 As Decimal,  _
                    ByVal Kc2 As Decimal,  _
                    ByVal KcDPH2 As Boolean,  _
                    ByVal Kc3 As Boolean,  _
                    ByVal KcDPH3 As Date,  _
                    ByVal Vyrizeno As Date,  _
                    ByVal BDodano As Integer,  _
                    ByVal DatSave As String,  _
                    ByVal DatStorn As Integer,  _
                    ByVal ZavodSkratka As String,  _
                    ByVal RelTPObj As String,  _
                    ByVal TypObj As Decimal,  _
                    ByVal DruhObj As Decimal,  _
                    ByVal DruhPopis As Decimal,  _
                    ByVal DruhObjDPopis As String,  _
                    ByVal SpoluSDph As Integer,  _
                    ByVal SpoluDph As String,  _
                    ByVal SpoluBezDPH As String,  _
                    ByVal DatumRokMes As String,  _
                    ByVal DatumRok As Integer,  _
                    ByVal DatumRokTyzd As Integer,  _
                    ByVal DatumRokQ As String,  _
                    ByVal Pocet As String) As V_Obj_PrikazyRow
            Dim rowV_Obj_PrikazyRow As V_Obj_PrikazyRow = CType(Me.NewRow,V_Obj_PrikazyRow)
            Dim columnValuesArray() As Object = New Object() {Prikaz, Termin, DatV, DatK, Schv, Hod, Hods, Roz, CenaM, Pop, KodObj, Zavod, ID, CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, Pdoklad, Pozn, Pozn2, Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, DatStorn, ZavodSkratka, RelTPObj, TypObj, DruhObj, DruhPopis, DruhObjDPopis, SpoluSDph, SpoluDph, SpoluBezDPH, DatumRokMes, DatumRok, DatumRokTyzd, DatumRokQ, Pocet}
            rowV_Obj_PrikazyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_Obj_PrikazyRow)
            Return rowV_Obj_PrikazyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_Obj_PrikazyDataTable = CType(MyBase.Clone,V_Obj_PrikazyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_Obj_PrikazyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPrikaz = MyBase.Columns("Prikaz")
            Me.columnTermin = MyBase.Columns("Termin")
            Me.columnDatV = MyBase.Columns("DatV")
            Me.columnDatK = MyBase.Columns("DatK")
            Me.columnSchv = MyBase.Columns("Schv")
            Me.columnHod = MyBase.Columns("Hod")
            Me.columnHods = MyBase.Columns("Hods")
            Me.columnRoz = MyBase.Columns("Roz")
            Me.columnCenaM = MyBase.Columns("CenaM")
            Me.columnPop = MyBase.Columns("Pop")
            Me.columnKodObj = MyBase.Columns("KodObj")
            Me.columnZavod = MyBase.Columns("Zavod")
            Me.columnID = MyBase.Columns("ID")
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
            Me.columnZavodSkratka = MyBase.Columns("ZavodSkratka")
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
            Me.columnPocet = MyBase.Columns("Pocet")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPrikaz = New Global.System.Data.DataColumn("Prikaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrikaz)
            Me.columnTermin = New Global.System.Data.DataColumn("Termin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermin)
            Me.columnDatV = New Global.System.Data.DataColumn("DatV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatV)
            Me.columnDatK = New Global.System.Data.DataColumn("DatK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatK)
            Me.columnSchv = New Global.System.Data.DataColumn("Schv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchv)
            Me.columnHod = New Global.System.Data.DataColumn("Hod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHod)
            Me.columnHods = New Global.System.Data.DataColumn("Hods", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHods)
            Me.columnRoz = New Global.System.Data.DataColumn("Roz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoz)
            Me.columnCenaM = New Global.System.Data.DataColumn("CenaM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCenaM)
            Me.columnPop = New Global.System.Data.DataColumn("Pop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPop)
            Me.columnKodObj = New Global.System.Data.DataColumn("KodObj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodObj)
            Me.columnZavod = New Global.System.Data.DataColumn("Zavod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZavod)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCisloZak = New Global.System.Data.DataColumn("CisloZak", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloZak)
            Me.columnCislo = New Global.System.Data.DataColumn("Cislo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCislo)
            Me.columnSText = New Global.System.Data.DataColumn("SText", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSText)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDatOd = New Global.System.Data.DataColumn("DatOd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatOd)
            Me.columnDatDo = New Global.System.Data.DataColumn("DatDo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDo)
            Me.columnDatDod = New Global.System.Data.DataColumn("DatDod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDod)
            Me.columnRefAD = New Global.System.Data.DataColumn("RefAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefAD)
            Me.columnFirma = New Global.System.Data.DataColumn("Firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnPdoklad = New Global.System.Data.DataColumn("Pdoklad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdoklad)
            Me.columnPozn = New Global.System.Data.DataColumn("Pozn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozn)
            Me.columnPozn2 = New Global.System.Data.DataColumn("Pozn2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozn2)
            Me.columnKc0 = New Global.System.Data.DataColumn("Kc0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc0)
            Me.columnKc1 = New Global.System.Data.DataColumn("Kc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc1)
            Me.columnKcDPH1 = New Global.System.Data.DataColumn("KcDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH1)
            Me.columnKc2 = New Global.System.Data.DataColumn("Kc2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc2)
            Me.columnKcDPH2 = New Global.System.Data.DataColumn("KcDPH2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH2)
            Me.columnKc3 = New Global.System.Data.DataColumn("Kc3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc3)
            Me.columnKcDPH3 = New Global.System.Data.DataColumn("KcDPH3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH3)
            Me.columnVyrizeno = New Global.System.Data.DataColumn("Vyrizeno", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVyrizeno)
            Me.columnBDodano = New Global.System.Data.DataColumn("BDodano", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDodano)
            Me.columnDatSave = New Global.System.Data.DataColumn("DatSave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSave)
            Me.columnDatStorn = New Global.System.Data.DataColumn("DatStorn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatStorn)
            Me.columnZavodSkratka = New Global.System.Data.DataColumn("ZavodSkratka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZavodSkratka)
            Me.columnRelTPObj = New Global.System.Data.DataColumn("RelTPObj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelTPObj)
            Me.columnTypObj = New Global.System.Data.DataColumn("TypObj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypObj)
            Me.columnDruhObj = New Global.System.Data.DataColumn("DruhObj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhObj)
            Me.columnDruhPopis = New Global.System.Data.DataColumn("DruhPopis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhPopis)
            Me.columnDruhObjDPopis = New Global.System.Data.DataColumn("DruhObjDPopis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhObjDPopis)
            Me.columnSpoluSDph = New Global.System.Data.DataColumn("SpoluSDph", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluSDph)
            Me.columnSpoluDph = New Global.System.Data.DataColumn("SpoluDph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluDph)
            Me.columnSpoluBezDPH = New Global.System.Data.DataColumn("SpoluBezDPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluBezDPH)
            Me.columnDatumRokMes = New Global.System.Data.DataColumn("DatumRokMes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokMes)
            Me.columnDatumRok = New Global.System.Data.DataColumn("DatumRok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRok)
            Me.columnDatumRokTyzd = New Global.System.Data.DataColumn("DatumRokTyzd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokTyzd)
            Me.columnDatumRokQ = New Global.System.Data.DataColumn("DatumRokQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokQ)
            Me.columnPocet = New Global.System.Data.DataColumn("Pocet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocet)
            Me.columnPrikaz.MaxLength = 50
            Me.columnSchv.MaxLength = 50
            Me.columnPop.MaxLength = 2147483647
            Me.columnKodObj.MaxLength = 50
            Me.columnZavod.MaxLength = 50
            Me.columnID.MaxLength = 250
            Me.columnDatDo.MaxLength = 255
            Me.columnDatDod.MaxLength = 50
            Me.columnRefAD.MaxLength = 2147483647
            Me.columnFirma.MaxLength = 2147483647
            Me.columnDatSave.MaxLength = 50
            Me.columnZavodSkratka.MaxLength = 50
            Me.columnRelTPObj.MaxLength = 50
            Me.columnDruhObjDPopis.ReadOnly = true
            Me.columnDruhObjDPopis.MaxLength = 7
            Me.columnSpoluSDph.ReadOnly = true
            Me.columnSpoluDph.ReadOnly = true
            Me.columnSpoluDph.MaxLength = 8
            Me.columnSpoluBezDPH.ReadOnly = true
            Me.columnSpoluBezDPH.MaxLength = 7
            Me.columnDatumRokMes.ReadOnly = true
            Me.columnDatumRokMes.MaxLength = 6
            Me.columnDatumRok.ReadOnly = true
            Me.columnDatumRokTyzd.ReadOnly = true
            Me.columnDatumRokQ.MaxLength = 50
            Me.columnPocet.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_Obj_PrikazyRow() As V_Obj_PrikazyRow
            Return CType(Me.NewRow,V_Obj_PrikazyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_Obj_PrikazyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_Obj_PrikazyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_Obj_PrikazyRowChanged(Me, New V_Obj_PrikazyRowChangeEvent(CType(e.Row,V_Obj_PrikazyRow), e.Action))
        End Sub
        
    End Class
    
End Class
