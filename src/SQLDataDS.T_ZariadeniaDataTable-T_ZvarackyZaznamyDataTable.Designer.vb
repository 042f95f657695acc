Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ZariadeniaDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ZariadeniaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ZariadeniaRow( _
                    typZariadenia As String,  _
                    serioveCislo As String,  _
                    datumOsadenia As Date,  _
                    datumZaniku As Date,  _
                    parentT_Cis_KategorieZariadeniRowByFK_T_Zariadenia_T_Cis_KategorieZariadeni As T_Cis_KategorieZariadeniRow,  _
                    parentT_Cis_StavyZariadeniaRowByFK_T_Zariadenia_T_Cis_StavyZariadenia As T_Cis_StavyZariadeniaRow,  _
                    pohonTypNazov As String,  _
                    pohonSerioveCislo As String,  _
                    prevodovkaTypNazov As String,  _
                    prevodovkaSerioveCislo As String,  _
                    parentT_FirmyRowByFK_T_Zariadenia_T_Firmy As T_FirmyRow,  _
                    miestoZariadenia As String,  _
                    parentT_UzivateliaRowByFK_T_Zariadenia_T_Uzivatelia As T_UzivateliaRow,  _
                    datVyt As Date,  _
                    poznamka As String) As T_ZariadeniaRow
            Dim rowT_ZariadeniaRow As T_ZariadeniaRow = CType(Me.NewRow,T_ZariadeniaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, typZariadenia, serioveCislo, datumOsadenia, datumZaniku, Nothing, Nothing, pohonTypNazov, pohonSerioveCislo, prevodovkaTypNazov, prevodovkaSerioveCislo, Nothing, miestoZariadenia, Nothing, datVyt, poznamka}
            If (Not (parentT_Cis_KategorieZariadeniRowByFK_T_Zariadenia_T_Cis_KategorieZariadeni) Is Nothing) Then
                columnValuesArray(5) = parentT_Cis_KategorieZariadeniRowByFK_T_Zariadenia_T_Cis_KategorieZariadeni(0)
            End If
            If (Not (parentT_Cis_StavyZariadeniaRowByFK_T_Zariadenia_T_Cis_StavyZariadenia) Is Nothing) Then
                columnValuesArray(6) = parentT_Cis_StavyZariadeniaRowByFK_T_Zariadenia_T_Cis_StavyZariadenia(0)
            End If
            If (Not (parentT_FirmyRowByFK_T_Zariadenia_T_Firmy) Is Nothing) Then
                columnValuesArray(11) = parentT_FirmyRowByFK_T_Zariadenia_T_Firmy(0)
            End If
            If (Not (parentT_UzivateliaRowByFK_T_Zariadenia_T_Uzivatelia) Is Nothing) Then
                columnValuesArray(13) = parentT_UzivateliaRowByFK_T_Zariadenia_T_Uzivatelia(0)
            End If
            rowT_ZariadeniaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ZariadeniaRow)
            Return rowT_ZariadeniaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBykodZariadenia(kodZariadenia As Long) As T_ZariadeniaRow
            Return CType(Me.Rows.Find(New Object() {kodZariadenia}),T_ZariadeniaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ZariadeniaDataTable = CType(MyBase.Clone,T_ZariadeniaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ZariadeniaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkodZariadenia = MyBase.Columns("kodZariadenia")
            Me.columntypZariadenia = MyBase.Columns("typZariadenia")
            Me.columnserioveCislo = MyBase.Columns("serioveCislo")
            Me.columndatumOsadenia = MyBase.Columns("datumOsadenia")
            Me.columndatumZaniku = MyBase.Columns("datumZaniku")
            Me.columnkodKategoriaZariadenia = MyBase.Columns("kodKategoriaZariadenia")
            Me.columnkodStavZariadenia = MyBase.Columns("kodStavZariadenia")
            Me.columnpohonTypNazov = MyBase.Columns("pohonTypNazov")
            Me.columnpohonSerioveCislo = MyBase.Columns("pohonSerioveCislo")
            Me.columnprevodovkaTypNazov = MyBase.Columns("prevodovkaTypNazov")
            Me.columnprevodovkaSerioveCislo = MyBase.Columns("prevodovkaSerioveCislo")
            Me.columnkodZakaznik = MyBase.Columns("kodZakaznik")
            Me.columnmiestoZariadenia = MyBase.Columns("miestoZariadenia")
            Me.columnkodVyt = MyBase.Columns("kodVyt")
            Me.columndatVyt = MyBase.Columns("datVyt")
            Me.columnpoznamka = MyBase.Columns("poznamka")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkodZariadenia = New Global.System.Data.DataColumn("kodZariadenia", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkodZariadenia)
            Me.columntypZariadenia = New Global.System.Data.DataColumn("typZariadenia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntypZariadenia)
            Me.columnserioveCislo = New Global.System.Data.DataColumn("serioveCislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserioveCislo)
            Me.columndatumOsadenia = New Global.System.Data.DataColumn("datumOsadenia", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatumOsadenia)
            Me.columndatumZaniku = New Global.System.Data.DataColumn("datumZaniku", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatumZaniku)
            Me.columnkodKategoriaZariadenia = New Global.System.Data.DataColumn("kodKategoriaZariadenia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkodKategoriaZariadenia)
            Me.columnkodStavZariadenia = New Global.System.Data.DataColumn("kodStavZariadenia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkodStavZariadenia)
            Me.columnpohonTypNazov = New Global.System.Data.DataColumn("pohonTypNazov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpohonTypNazov)
            Me.columnpohonSerioveCislo = New Global.System.Data.DataColumn("pohonSerioveCislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpohonSerioveCislo)
            Me.columnprevodovkaTypNazov = New Global.System.Data.DataColumn("prevodovkaTypNazov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprevodovkaTypNazov)
            Me.columnprevodovkaSerioveCislo = New Global.System.Data.DataColumn("prevodovkaSerioveCislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprevodovkaSerioveCislo)
            Me.columnkodZakaznik = New Global.System.Data.DataColumn("kodZakaznik", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkodZakaznik)
            Me.columnmiestoZariadenia = New Global.System.Data.DataColumn("miestoZariadenia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiestoZariadenia)
            Me.columnkodVyt = New Global.System.Data.DataColumn("kodVyt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkodVyt)
            Me.columndatVyt = New Global.System.Data.DataColumn("datVyt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatVyt)
            Me.columnpoznamka = New Global.System.Data.DataColumn("poznamka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpoznamka)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnkodZariadenia}, true))
            Me.columnkodZariadenia.AutoIncrement = true
            Me.columnkodZariadenia.AutoIncrementSeed = -1
            Me.columnkodZariadenia.AutoIncrementStep = -1
            Me.columnkodZariadenia.AllowDBNull = false
            Me.columnkodZariadenia.ReadOnly = true
            Me.columnkodZariadenia.Unique = true
            Me.columntypZariadenia.MaxLength = 100
            Me.columnserioveCislo.AllowDBNull = false
            Me.columnserioveCislo.MaxLength = 50
            Me.columnpohonTypNazov.MaxLength = 50
            Me.columnpohonSerioveCislo.MaxLength = 50
            Me.columnprevodovkaTypNazov.MaxLength = 50
            Me.columnprevodovkaSerioveCislo.MaxLength = 50
            Me.columnmiestoZariadenia.MaxLength = 100
            Me.columnpoznamka.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ZariadeniaRow() As T_ZariadeniaRow
            Return CType(Me.NewRow,T_ZariadeniaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ZariadeniaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ZariadeniaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ZariadeniaRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ZariadeniaRowChanged(Me, New T_ZariadeniaRowChangeEvent(CType(e.Row,T_ZariadeniaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ZariadeniaRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ZariadeniaRowChanging(Me, New T_ZariadeniaRowChangeEvent(CType(e.Row,T_ZariadeniaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ZariadeniaRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ZariadeniaRowDeleted(Me, New T_ZariadeniaRowChangeEvent(CType(e.Row,T_ZariadeniaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ZariadeniaRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ZariadeniaRowDeleting(Me, New T_ZariadeniaRowChangeEvent(CType(e.Row,T_ZariadeniaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ZariadeniaRow(ByVal row As T_ZariadeniaRow)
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
            attribute2.FixedValue = "T_ZariadeniaDataTable"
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
    Partial Public Class T_ZvarackyZaznamyDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ZvarackyZaznamyRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ZvarackyZaznamy"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ZvarackyZaznamyRowChanging As T_ZvarackyZaznamyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ZvarackyZaznamyRowChanged As T_ZvarackyZaznamyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ZvarackyZaznamyRowDeleting As T_ZvarackyZaznamyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ZvarackyZaznamyRowDeleted As T_ZvarackyZaznamyRowChangeEventHandler
        
    End Class
    
End Class
