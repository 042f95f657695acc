Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZvarackyZaznamyDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZvarackyZaznamyRow)
        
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
            attribute2.FixedValue = "V_ZvarackyZaznamyDataTable"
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
    Partial Public Class V_ZvarackyZaznamy_TempDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZvarackyZaznamy_TempRow)
        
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
            Me.TableName = "V_ZvarackyZaznamy_Temp"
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As V_ZvarackyZaznamy_TempRow
            Get
                Return CType(Me.Rows(index),V_ZvarackyZaznamy_TempRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamy_TempRowChanging As V_ZvarackyZaznamy_TempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamy_TempRowChanged As V_ZvarackyZaznamy_TempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamy_TempRowDeleting As V_ZvarackyZaznamy_TempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamy_TempRowDeleted As V_ZvarackyZaznamy_TempRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_ZvarackyZaznamy_TempRow(ByVal row As V_ZvarackyZaznamy_TempRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ZvarackyZaznamy_TempRow( _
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
                    ByVal ChybaPrerusenieUzivatelom As Integer,  _
                    ByVal RowNum As Long) As V_ZvarackyZaznamy_TempRow
            Dim rowV_ZvarackyZaznamy_TempRow As V_ZvarackyZaznamy_TempRow = CType(Me.NewRow,V_ZvarackyZaznamy_TempRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CisloImportu, StartovaciCas, CasZvarania, RealnyPrud, RealneNapatie, RealnyVykon, RealnaEnergia, OdberPrudu, SilaMotora, DruhZaznamu, RealnaRychlostPosuvu, VyrobenyDielec, Pracovnik, Zvaracka, Zapnutie, Vypnutie, PocetChyb16711, PocetChyb16712, PocetChyb99999, PocetChyb11124, PocetChyb11216, PocetChyb382, DobaChoduStroja, VypnutieNormal, VypnutieChyba, DobaVChybe, DobaVUdrzbe, ChybaPrerusenieUzivatelom, RowNum}
            rowV_ZvarackyZaznamy_TempRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ZvarackyZaznamy_TempRow)
            Return rowV_ZvarackyZaznamy_TempRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKod(ByVal Kod As Integer) As V_ZvarackyZaznamy_TempRow
            Return CType(Me.Rows.Find(New Object() {Kod}),V_ZvarackyZaznamy_TempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ZvarackyZaznamy_TempDataTable = CType(MyBase.Clone,V_ZvarackyZaznamy_TempDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ZvarackyZaznamy_TempDataTable()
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
            Me.columnRowNum = MyBase.Columns("RowNum")
        End Sub
        
    End Class
    
End Class
