Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZvarackyZaznamy_TempDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZvarackyZaznamy_TempRow)
        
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
            Me.columnRowNum = New Global.System.Data.DataColumn("RowNum", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNum)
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
        Public Function NewV_ZvarackyZaznamy_TempRow() As V_ZvarackyZaznamy_TempRow
            Return CType(Me.NewRow,V_ZvarackyZaznamy_TempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_ZvarackyZaznamy_TempRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_ZvarackyZaznamy_TempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_ZvarackyZaznamy_TempRowChangedEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamy_TempRowChanged(Me, New V_ZvarackyZaznamy_TempRowChangeEvent(CType(e.Row,V_ZvarackyZaznamy_TempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_ZvarackyZaznamy_TempRowChangingEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamy_TempRowChanging(Me, New V_ZvarackyZaznamy_TempRowChangeEvent(CType(e.Row,V_ZvarackyZaznamy_TempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_ZvarackyZaznamy_TempRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamy_TempRowDeleted(Me, New V_ZvarackyZaznamy_TempRowChangeEvent(CType(e.Row,V_ZvarackyZaznamy_TempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_ZvarackyZaznamy_TempRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamy_TempRowDeleting(Me, New V_ZvarackyZaznamy_TempRowChangeEvent(CType(e.Row,V_ZvarackyZaznamy_TempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_ZvarackyZaznamy_TempRow(ByVal row As V_ZvarackyZaznamy_TempRow)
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
            attribute2.FixedValue = "V_ZvarackyZaznamy_TempDataTable"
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
    Partial Public Class V_ZvarackyZaznamy_Temp1DataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZvarackyZaznamy_Temp1Row)
        
        Private columnKod As Global.System.Data.DataColumn
        
        Private columnCisloImportu As Global.System.Data.DataColumn
        
        Private columnStartovaciCas As Global.System.Data.DataColumn
        
        Private columnCasZvarania As Global.System.Data.DataColumn
        
        Private columnRealnyPrud As Global.System.Data.DataColumn
        
        Private columnRealneNapatie As Global.System.Data.DataColumn
        
        Private columnRealnyVykon As Global.System.Data.DataColumn
        
        Private columnRealnaEnergia As Global.System.Data.DataColumn
        
        Private columnOdberPrudu As Global.System.Data.DataColumn
        
        Private columnSilaMotora As Global.System.Data.DataColumn
        
        Private columnDruhZaznamu As Global.System.Data.DataColumn
        
        Private columnRealnaRychlostPosuvu As Global.System.Data.DataColumn
        
        Private columnVyrobenyDielec As Global.System.Data.DataColumn
        
        Private columnPracovnik As Global.System.Data.DataColumn
        
        Private columnZvaracka As Global.System.Data.DataColumn
        
        Private columnZapnutie As Global.System.Data.DataColumn
        
        Private columnVypnutie As Global.System.Data.DataColumn
        
        Private columnPocetChyb16711 As Global.System.Data.DataColumn
        
        Private columnPocetChyb16712 As Global.System.Data.DataColumn
        
        Private columnPocetChyb99999 As Global.System.Data.DataColumn
        
        Private columnPocetChyb11124 As Global.System.Data.DataColumn
        
        Private columnPocetChyb11216 As Global.System.Data.DataColumn
        
        Private columnPocetChyb382 As Global.System.Data.DataColumn
        
        Private columnDobaChoduStroja As Global.System.Data.DataColumn
        
        Private columnVypnutieNormal As Global.System.Data.DataColumn
        
        Private columnVypnutieChyba As Global.System.Data.DataColumn
        
        Private columnDobaVChybe As Global.System.Data.DataColumn
        
        Private columnDobaVUdrzbe As Global.System.Data.DataColumn
        
        Private columnChybaPrerusenieUzivatelom As Global.System.Data.DataColumn
        
        Private columnRowNum As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_ZvarackyZaznamy_Temp1"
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
        Public ReadOnly Property KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CisloImportuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCisloImportu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartovaciCasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartovaciCas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CasZvaraniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCasZvarania
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RealnyPrudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRealnyPrud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RealneNapatieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRealneNapatie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RealnyVykonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRealnyVykon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RealnaEnergiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRealnaEnergia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OdberPruduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdberPrudu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SilaMotoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSilaMotora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DruhZaznamuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDruhZaznamu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RealnaRychlostPosuvuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRealnaRychlostPosuvu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VyrobenyDielecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVyrobenyDielec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracovnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracovnik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZvarackaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZvaracka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZapnutieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZapnutie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VypnutieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVypnutie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetChyb16711Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetChyb16711
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetChyb16712Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetChyb16712
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetChyb99999Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetChyb99999
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetChyb11124Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetChyb11124
            End Get
        End Property
        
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
        Public ReadOnly Property DobaChoduStrojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDobaChoduStroja
            End Get
        End Property
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNum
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_ZvarackyZaznamy_Temp1Row
            Get
                Return CType(Me.Rows(index),V_ZvarackyZaznamy_Temp1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamy_Temp1RowChanging As V_ZvarackyZaznamy_Temp1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamy_Temp1RowChanged As V_ZvarackyZaznamy_Temp1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamy_Temp1RowDeleting As V_ZvarackyZaznamy_Temp1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamy_Temp1RowDeleted As V_ZvarackyZaznamy_Temp1RowChangeEventHandler
        
    End Class
    
End Class
