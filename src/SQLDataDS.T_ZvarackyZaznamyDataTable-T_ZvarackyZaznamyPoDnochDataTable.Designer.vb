Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ZvarackyZaznamyDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ZvarackyZaznamyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VypnutieNormalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVypnutieNormal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VypnutieChybaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVypnutieChyba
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ZvarackyZaznamyRow
            Get
                Return CType(Me.Rows(index),T_ZvarackyZaznamyRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ZvarackyZaznamyRow(ByVal row As T_ZvarackyZaznamyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ZvarackyZaznamyRow( _
                    ByVal CisloImportu As Integer,  _
                    ByVal StartovaciCas As Date,  _
                    ByVal CasZvarania As Decimal,  _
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
                    ByVal PocetChyb16711 As Integer,  _
                    ByVal PocetChyb16712 As Integer,  _
                    ByVal PocetChyb99999 As Integer,  _
                    ByVal PocetChyb11124 As Integer,  _
                    ByVal PocetChyb11216 As Integer,  _
                    ByVal PocetChyb382 As Integer,  _
                    ByVal DobaChoduStroja As Decimal,  _
                    ByVal VypnutieNormal As Integer,  _
                    ByVal VypnutieChyba As Integer,  _
                    ByVal DobaVChybe As Decimal,  _
                    ByVal DobaVUdrzbe As Decimal,  _
                    ByVal ChybaPrerusenieUzivatelom As Integer) As T_ZvarackyZaznamyRow
            Dim rowT_ZvarackyZaznamyRow As T_ZvarackyZaznamyRow = CType(Me.NewRow,T_ZvarackyZaznamyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CisloImportu, StartovaciCas, CasZvarania, RealnyPrud, RealneNapatie, RealnyVykon, RealnaEnergia, OdberPrudu, SilaMotora, DruhZaznamu, RealnaRychlostPosuvu, VyrobenyDielec, Pracovnik, Zvaracka, Zapnutie, Vypnutie, PocetChyb16711, PocetChyb16712, PocetChyb99999, PocetChyb11124, PocetChyb11216, PocetChyb382, DobaChoduStroja, VypnutieNormal, VypnutieChyba, DobaVChybe, DobaVUdrzbe, ChybaPrerusenieUzivatelom}
            rowT_ZvarackyZaznamyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ZvarackyZaznamyRow)
            Return rowT_ZvarackyZaznamyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKod(ByVal Kod As Integer) As T_ZvarackyZaznamyRow
            Return CType(Me.Rows.Find(New Object() {Kod}),T_ZvarackyZaznamyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ZvarackyZaznamyDataTable = CType(MyBase.Clone,T_ZvarackyZaznamyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ZvarackyZaznamyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKod = MyBase.Columns("Kod")
            Me.columnCisloImportu = MyBase.Columns("CisloImportu")
            Me.columnStartovaciCas = MyBase.Columns("StartovaciCas")
            Me.columnCasZvarania = MyBase.Columns("CasZvarania")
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
            Me.columnPocetChyb16711 = MyBase.Columns("PocetChyb16711")
            Me.columnPocetChyb16712 = MyBase.Columns("PocetChyb16712")
            Me.columnPocetChyb99999 = MyBase.Columns("PocetChyb99999")
            Me.columnPocetChyb11124 = MyBase.Columns("PocetChyb11124")
            Me.columnPocetChyb11216 = MyBase.Columns("PocetChyb11216")
            Me.columnPocetChyb382 = MyBase.Columns("PocetChyb382")
            Me.columnDobaChoduStroja = MyBase.Columns("DobaChoduStroja")
            Me.columnVypnutieNormal = MyBase.Columns("VypnutieNormal")
            Me.columnVypnutieChyba = MyBase.Columns("VypnutieChyba")
            Me.columnDobaVChybe = MyBase.Columns("DobaVChybe")
            Me.columnDobaVUdrzbe = MyBase.Columns("DobaVUdrzbe")
            Me.columnChybaPrerusenieUzivatelom = MyBase.Columns("ChybaPrerusenieUzivatelom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKod = New Global.System.Data.DataColumn("Kod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKod)
            Me.columnCisloImportu = New Global.System.Data.DataColumn("CisloImportu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloImportu)
            Me.columnStartovaciCas = New Global.System.Data.DataColumn("StartovaciCas", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartovaciCas)
            Me.columnCasZvarania = New Global.System.Data.DataColumn("CasZvarania", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasZvarania)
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
            Me.columnPocetChyb16711 = New Global.System.Data.DataColumn("PocetChyb16711", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb16711)
            Me.columnPocetChyb16712 = New Global.System.Data.DataColumn("PocetChyb16712", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb16712)
            Me.columnPocetChyb99999 = New Global.System.Data.DataColumn("PocetChyb99999", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb99999)
            Me.columnPocetChyb11124 = New Global.System.Data.DataColumn("PocetChyb11124", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb11124)
            Me.columnPocetChyb11216 = New Global.System.Data.DataColumn("PocetChyb11216", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb11216)
            Me.columnPocetChyb382 = New Global.System.Data.DataColumn("PocetChyb382", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetChyb382)
            Me.columnDobaChoduStroja = New Global.System.Data.DataColumn("DobaChoduStroja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaChoduStroja)
            Me.columnVypnutieNormal = New Global.System.Data.DataColumn("VypnutieNormal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVypnutieNormal)
            Me.columnVypnutieChyba = New Global.System.Data.DataColumn("VypnutieChyba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVypnutieChyba)
            Me.columnDobaVChybe = New Global.System.Data.DataColumn("DobaVChybe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaVChybe)
            Me.columnDobaVUdrzbe = New Global.System.Data.DataColumn("DobaVUdrzbe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobaVUdrzbe)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ZvarackyZaznamyRow() As T_ZvarackyZaznamyRow
            Return CType(Me.NewRow,T_ZvarackyZaznamyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ZvarackyZaznamyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ZvarackyZaznamyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ZvarackyZaznamyRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ZvarackyZaznamyRowChanged(Me, New T_ZvarackyZaznamyRowChangeEvent(CType(e.Row,T_ZvarackyZaznamyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ZvarackyZaznamyRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ZvarackyZaznamyRowChanging(Me, New T_ZvarackyZaznamyRowChangeEvent(CType(e.Row,T_ZvarackyZaznamyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ZvarackyZaznamyRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ZvarackyZaznamyRowDeleted(Me, New T_ZvarackyZaznamyRowChangeEvent(CType(e.Row,T_ZvarackyZaznamyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ZvarackyZaznamyRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ZvarackyZaznamyRowDeleting(Me, New T_ZvarackyZaznamyRowChangeEvent(CType(e.Row,T_ZvarackyZaznamyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ZvarackyZaznamyRow(ByVal row As T_ZvarackyZaznamyRow)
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
            attribute2.FixedValue = "T_ZvarackyZaznamyDataTable"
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
    Partial Public Class T_ZvarackyZaznamyPoDnochDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ZvarackyZaznamyPoDnochRow)
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnZvaracka As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ZvarackyZaznamyPoDnoch"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
    End Class
    
End Class
