Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZvarackyZaznamyDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZvarackyZaznamyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetChyb11216Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetChyb11216
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetChyb382Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetChyb382
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DobaVChybeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDobaVChybe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DobaVUdrzbeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDobaVUdrzbe
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DobaVChybeMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDobaVChybeMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DobaVChybeHodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDobaVChybeHod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DobaVUdrzbeMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDobaVUdrzbeMin
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DobaVUdrzbeHodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDobaVUdrzbeHod
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChybaPrerusenieUzivatelomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChybaPrerusenieUzivatelom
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As V_ZvarackyZaznamyRow
            Get
                Return CType(Me.Rows(index),V_ZvarackyZaznamyRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_ZvarackyZaznamyRow(ByVal row As V_ZvarackyZaznamyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ZvarackyZaznamyRow( _
                    ByVal CasZvarania As Decimal,  _
                    ByVal StartovaciCas As Date,  _
                    ByVal RealnyPrud As Decimal,  _
                    ByVal RealneNapatie As Decimal,  _
                    ByVal RealnyVykon As Decimal,  _
                    ByVal RealnaEnergia As Decimal,  _
                    ByVal OdberPrudu As Decimal,  _
                    ByVal SilaMotora As Decimal,  _
                    ByVal DruhZaznamu As String,  _
                    ByVal RealnaRychlostPosuvu As Decimal,  _
                    ByVal VyrobenyDielec As Integer,  _
                    ByVal Pracovnik As String,  _
                    ByVal Zvaracka As String,  _
                    ByVal Zapnutie As Integer,  _
                    ByVal Vypnutie As Integer,  _
                    ByVal rok As Integer,  _
                    ByVal mesiac As Integer,  _
                    ByVal den As Integer,  _
                    ByVal Tyzden As Integer,  _
                    ByVal datum As String,  _
                    ByVal Spotreba_kW_hod As Decimal,  _
                    ByVal PocetChyb16711 As Integer,  _
                    ByVal PocetChyb16712 As Integer,  _
                    ByVal CasZvaraniaMin As Decimal,  _
                    ByVal CasZvaraniaHod As Decimal,  _
                    ByVal PocetChyb99999 As Integer,  _
                    ByVal DobaChoduStroja As Decimal,  _
                    ByVal DobaChoduStrojaMin As Decimal,  _
                    ByVal DobaChoduStrojaHod As Decimal,  _
                    ByVal VypnutieNormal As Integer,  _
                    ByVal VypnutieChyba As Integer,  _
                    ByVal PocetChyb11124 As Integer,  _
                    ByVal PocetChyb11216 As Integer,  _
                    ByVal PocetChyb382 As Integer,  _
                    ByVal DobaVChybe As Decimal,  _
                    ByVal DobaVUdrzbe As Decimal,  _
                    ByVal DobaVChybeMin As Decimal,  _
                    ByVal DobaVChybeHod As Decimal,  _
                    ByVal DobaVUdrzbeMin As Decimal,  _
                    ByVal DobaVUdrzbeHod As Decimal,  _
                    ByVal ChybaPrerusenieUzivatelom As Integer) As V_ZvarackyZaznamyRow
            Dim rowV_ZvarackyZaznamyRow As V_ZvarackyZaznamyRow = CType(Me.NewRow,V_ZvarackyZaznamyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CasZvarania, StartovaciCas, RealnyPrud, RealneNapatie, RealnyVykon, RealnaEnergia, OdberPrudu, SilaMotora, DruhZaznamu, RealnaRychlostPosuvu, VyrobenyDielec, Pracovnik, Zvaracka, Zapnutie, Vypnutie, rok, mesiac, den, Tyzden, datum, Spotreba_kW_hod, PocetChyb16711, PocetChyb16712, CasZvaraniaMin, CasZvaraniaHod, PocetChyb99999, DobaChoduStroja, DobaChoduStrojaMin, DobaChoduStrojaHod, VypnutieNormal, VypnutieChyba, PocetChyb11124, PocetChyb11216, PocetChyb382, DobaVChybe, DobaVUdrzbe, DobaVChybeMin, DobaVChybeHod, DobaVUdrzbeMin, DobaVUdrzbeHod, ChybaPrerusenieUzivatelom}
            rowV_ZvarackyZaznamyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ZvarackyZaznamyRow)
            Return rowV_ZvarackyZaznamyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKod(ByVal Kod As Integer) As V_ZvarackyZaznamyRow
            Return CType(Me.Rows.Find(New Object() {Kod}),V_ZvarackyZaznamyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ZvarackyZaznamyDataTable = CType(MyBase.Clone,V_ZvarackyZaznamyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ZvarackyZaznamyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKod = MyBase.Columns("Kod")
            Me.columnCasZvarania = MyBase.Columns("CasZvarania")
            Me.columnStartovaciCas = MyBase.Columns("StartovaciCas")
            Me.columnRealnyPrud = MyBase.Columns("RealnyPrud")
            Me.columnRealneNapatie = MyBase.Columns("RealneNapatie")
            Me.columnRealnyVykon = MyBase.Columns("RealnyVykon")
            Me.columnRealnaEnergia = MyBase.Columns("RealnaEnergia")
            Me.columnOdberPrudu = MyBase.Columns("OdberPrudu")
            Me.columnSilaMotora = MyBase.Columns("SilaMotora")
            Me.columnDruhZaznamu = MyBase.Columns("DruhZaznamu")
            Me.columnRealnaRychlostPosuvu = MyBase.Columns("RealnaRychlostPosuvu")
            Me.columnVyrobenyDielec = MyBase.Columns("VyrobenyDielec")
            Me.columnPracovnik = MyBase.Columns("Pracovnik")
            Me.columnZvaracka = MyBase.Columns("Zvaracka")
            Me.columnZapnutie = MyBase.Columns("Zapnutie")
            Me.columnVypnutie = MyBase.Columns("Vypnutie")
            Me.columnrok = MyBase.Columns("rok")
            Me.columnmesiac = MyBase.Columns("mesiac")
            Me.columnden = MyBase.Columns("den")
            Me.columnTyzden = MyBase.Columns("Tyzden")
            Me.columndatum = MyBase.Columns("datum")
            Me.columnSpotreba_kW_hod = MyBase.Columns("Spotreba_kW_hod")
            Me.columnPocetChyb16711 = MyBase.Columns("PocetChyb16711")
            Me.columnPocetChyb16712 = MyBase.Columns("PocetChyb16712")
            Me.columnCasZvaraniaMin = MyBase.Columns("CasZvaraniaMin")
            Me.columnCasZvaraniaHod = MyBase.Columns("CasZvaraniaHod")
            Me.columnPocetChyb99999 = MyBase.Columns("PocetChyb99999")
            Me.columnDobaChoduStroja = MyBase.Columns("DobaChoduStroja")
            Me.columnDobaChoduStrojaMin = MyBase.Columns("DobaChoduStrojaMin")
            Me.columnDobaChoduStrojaHod = MyBase.Columns("DobaChoduStrojaHod")
            Me.columnVypnutieNormal = MyBase.Columns("VypnutieNormal")
            Me.columnVypnutieChyba = MyBase.Columns("VypnutieChyba")
            Me.columnPocetChyb11124 = MyBase.Columns("PocetChyb11124")
            Me.columnPocetChyb11216 = MyBase.Columns("PocetChyb11216")
            Me.columnPocetChyb382 = MyBase.Columns("PocetChyb382")
            Me.columnDobaVChybe = MyBase.Columns("DobaVChybe")
            Me.columnDobaVUdrzbe = MyBase.Columns("DobaVUdrzbe")
            Me.columnDobaVChybeMin = MyBase.Columns("DobaVChybeMin")
            Me.columnDobaVChybeHod = MyBase.Columns("DobaVChybeHod")
            Me.columnDobaVUdrzbeMin = MyBase.Columns("DobaVUdrzbeMin")
            Me.columnDobaVUdrzbeHod = MyBase.Columns("DobaVUdrzbeHod")
            Me.columnChybaPrerusenieUzivatelom = MyBase.Columns("ChybaPrerusenieUzivatelom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKod = New Global.System.Data.DataColumn("Kod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKod)
            Me.columnCasZvarania = New Global.System.Data.DataColumn("CasZvarania", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasZvarania)
            Me.columnStartovaciCas = New Global.System.Data.DataColumn("StartovaciCas", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartovaciCas)
            Me.columnRealnyPrud = New Global.System.Data.DataColumn("RealnyPrud", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRealnyPrud)
            Me.columnRealneNapatie = New Global.System.Data.DataColumn("RealneNapatie", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRealneNapatie)
            Me.columnRealnyVykon = New Global.System.Data.DataColumn("RealnyVykon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRealnyVykon)
            Me.columnRealnaEnergia = New Global.System.Data.DataColumn("RealnaEnergia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRealnaEnergia)
            Me.columnOdberPrudu = New Global.System.Data.DataColumn("OdberPrudu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdberPrudu)
            Me.columnSilaMotora = New Global.System.Data.DataColumn("SilaMotora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSilaMotora)
            Me.columnDruhZaznamu = New Global.System.Data.DataColumn("DruhZaznamu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhZaznamu)
            Me.columnRealnaRychlostPosuvu = New Global.System.Data.DataColumn("RealnaRychlostPosuvu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRealnaRychlostPosuvu)
            Me.columnVyrobenyDielec = New Global.System.Data.DataColumn("VyrobenyDielec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVyrobenyDielec)
            Me.columnPracovnik = New Global.System.Data.DataColumn("Pracovnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracovnik)
            Me.columnZvaracka = New Global.System.Data.DataColumn("Zvaracka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZvaracka)
            Me.columnZapnutie = New Global.System.Data.DataColumn("Zapnutie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZapnutie)
            Me.columnVypnutie = New Global.System.Data.DataColumn("Vypnutie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVypnutie)
            Me.columnrok = New Global.System.Data.DataColumn("rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrok)
            Me.columnmesiac = New Global.System.Data.DataColumn("mesiac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesiac)
            Me.columnden = New Global.System.Data.DataColumn("den", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnden)
            Me.columnTyzden = New Global.System.Data.DataColumn("Tyzden", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyzden)
            Me.columndatum = New Global.System.Data.DataColumn("datum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatum)
            Me.columnSpotreba_kW_hod = New Global.System.Data.DataColumn("Spotreba_kW_hod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpotreba_kW_hod)
            Me.columnPocetChyb16711 = New Global.System.Data.DataColumn("PocetChyb16711", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb16711)
            Me.columnPocetChyb16712 = New Global.System.Data.DataColumn("PocetChyb16712", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb16712)
            Me.columnCasZvaraniaMin = New Global.System.Data.DataColumn("CasZvaraniaMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasZvaraniaMin)
            Me.columnCasZvaraniaHod = New Global.System.Data.DataColumn("CasZvaraniaHod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasZvaraniaHod)
            Me.columnPocetChyb99999 = New Global.System.Data.DataColumn("PocetChyb99999", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb99999)
            Me.columnDobaChoduStroja = New Global.System.Data.DataColumn("DobaChoduStroja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaChoduStroja)
            Me.columnDobaChoduStrojaMin = New Global.System.Data.DataColumn("DobaChoduStrojaMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaChoduStrojaMin)
            Me.columnDobaChoduStrojaHod = New Global.System.Data.DataColumn("DobaChoduStrojaHod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaChoduStrojaHod)
            Me.columnVypnutieNormal = New Global.System.Data.DataColumn("VypnutieNormal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVypnutieNormal)
            Me.columnVypnutieChyba = New Global.System.Data.DataColumn("VypnutieChyba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVypnutieChyba)
            Me.columnPocetChyb11124 = New Global.System.Data.DataColumn("PocetChyb11124", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb11124)
            Me.columnPocetChyb11216 = New Global.System.Data.DataColumn("PocetChyb11216", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb11216)
            Me.columnPocetChyb382 = New Global.System.Data.DataColumn("PocetChyb382", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb382)
            Me.columnDobaVChybe = New Global.System.Data.DataColumn("DobaVChybe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaVChybe)
            Me.columnDobaVUdrzbe = New Global.System.Data.DataColumn("DobaVUdrzbe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaVUdrzbe)
            Me.columnDobaVChybeMin = New Global.System.Data.DataColumn("DobaVChybeMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaVChybeMin)
            Me.columnDobaVChybeHod = New Global.System.Data.DataColumn("DobaVChybeHod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaVChybeHod)
            Me.columnDobaVUdrzbeMin = New Global.System.Data.DataColumn("DobaVUdrzbeMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaVUdrzbeMin)
            Me.columnDobaVUdrzbeHod = New Global.System.Data.DataColumn("DobaVUdrzbeHod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaVUdrzbeHod)
            Me.columnChybaPrerusenieUzivatelom = New Global.System.Data.DataColumn("ChybaPrerusenieUzivatelom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChybaPrerusenieUzivatelom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKod}, true))
            Me.columnKod.AutoIncrement = true
            Me.columnKod.AutoIncrementSeed = -1
            Me.columnKod.AutoIncrementStep = -1
            Me.columnKod.AllowDBNull = false
            Me.columnKod.ReadOnly = true
            Me.columnKod.Unique = true
            Me.columnDruhZaznamu.MaxLength = 500
            Me.columnPracovnik.MaxLength = 50
            Me.columnZvaracka.MaxLength = 50
            Me.columnrok.ReadOnly = true
            Me.columnmesiac.ReadOnly = true
            Me.columnden.ReadOnly = true
            Me.columnTyzden.ReadOnly = true
            Me.columndatum.ReadOnly = true
            Me.columndatum.MaxLength = 10
            Me.columnSpotreba_kW_hod.ReadOnly = true
            Me.columnCasZvaraniaMin.ReadOnly = true
            Me.columnCasZvaraniaHod.ReadOnly = true
            Me.columnDobaChoduStrojaMin.ReadOnly = true
            Me.columnDobaChoduStrojaHod.ReadOnly = true
            Me.columnDobaVChybeMin.ReadOnly = true
            Me.columnDobaVChybeHod.ReadOnly = true
            Me.columnDobaVUdrzbeMin.ReadOnly = true
            Me.columnDobaVUdrzbeHod.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_ZvarackyZaznamyRow() As V_ZvarackyZaznamyRow
            Return CType(Me.NewRow,V_ZvarackyZaznamyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_ZvarackyZaznamyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_ZvarackyZaznamyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_ZvarackyZaznamyRowChangedEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamyRowChanged(Me, New V_ZvarackyZaznamyRowChangeEvent(CType(e.Row,V_ZvarackyZaznamyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_ZvarackyZaznamyRowChangingEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamyRowChanging(Me, New V_ZvarackyZaznamyRowChangeEvent(CType(e.Row,V_ZvarackyZaznamyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_ZvarackyZaznamyRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamyRowDeleted(Me, New V_ZvarackyZaznamyRowChangeEvent(CType(e.Row,V_ZvarackyZaznamyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_ZvarackyZaznamyRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamyRowDeleting(Me, New V_ZvarackyZaznamyRowChangeEvent(CType(e.Row,V_ZvarackyZaznamyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_ZvarackyZaznamyRow(ByVal row As V_ZvarackyZaznamyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
