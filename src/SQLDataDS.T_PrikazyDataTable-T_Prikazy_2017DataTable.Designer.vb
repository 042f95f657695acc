Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_PrikazyDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_PrikazyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_PrikazyRow(ByVal Prikaz As String, ByVal Ucet As String, ByVal Termin As Date, ByVal DatV As Date, ByVal DatK As Date, ByVal Schv As String, ByVal Hod As Decimal, ByVal MzdyN As Decimal, ByVal Hods As Decimal, ByVal MzdyS As Decimal, ByVal Roz As Decimal, ByVal CenaM As Decimal, ByVal Pop As String) As T_PrikazyRow
            Dim rowT_PrikazyRow As T_PrikazyRow = CType(Me.NewRow,T_PrikazyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Prikaz, Ucet, Termin, DatV, DatK, Schv, Hod, MzdyN, Hods, MzdyS, Roz, CenaM, Pop}
            rowT_PrikazyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_PrikazyRow)
            Return rowT_PrikazyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKodPrikaz(ByVal KodPrikaz As Integer) As T_PrikazyRow
            Return CType(Me.Rows.Find(New Object() {KodPrikaz}),T_PrikazyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_PrikazyDataTable = CType(MyBase.Clone,T_PrikazyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_PrikazyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKodPrikaz = MyBase.Columns("KodPrikaz")
            Me.columnPrikaz = MyBase.Columns("Prikaz")
            Me.columnUcet = MyBase.Columns("Ucet")
            Me.columnTermin = MyBase.Columns("Termin")
            Me.columnDatV = MyBase.Columns("DatV")
            Me.columnDatK = MyBase.Columns("DatK")
            Me.columnSchv = MyBase.Columns("Schv")
            Me.columnHod = MyBase.Columns("Hod")
            Me.columnMzdyN = MyBase.Columns("MzdyN")
            Me.columnHods = MyBase.Columns("Hods")
            Me.columnMzdyS = MyBase.Columns("MzdyS")
            Me.columnRoz = MyBase.Columns("Roz")
            Me.columnCenaM = MyBase.Columns("CenaM")
            Me.columnPop = MyBase.Columns("Pop")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKodPrikaz = New Global.System.Data.DataColumn("KodPrikaz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodPrikaz)
            Me.columnPrikaz = New Global.System.Data.DataColumn("Prikaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrikaz)
            Me.columnUcet = New Global.System.Data.DataColumn("Ucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcet)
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
            Me.columnMzdyN = New Global.System.Data.DataColumn("MzdyN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMzdyN)
            Me.columnHods = New Global.System.Data.DataColumn("Hods", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHods)
            Me.columnMzdyS = New Global.System.Data.DataColumn("MzdyS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMzdyS)
            Me.columnRoz = New Global.System.Data.DataColumn("Roz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoz)
            Me.columnCenaM = New Global.System.Data.DataColumn("CenaM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCenaM)
            Me.columnPop = New Global.System.Data.DataColumn("Pop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPop)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKodPrikaz}, true))
            Me.columnKodPrikaz.AutoIncrement = true
            Me.columnKodPrikaz.AutoIncrementSeed = -1
            Me.columnKodPrikaz.AutoIncrementStep = -1
            Me.columnKodPrikaz.AllowDBNull = false
            Me.columnKodPrikaz.ReadOnly = true
            Me.columnKodPrikaz.Unique = true
            Me.columnPrikaz.MaxLength = 50
            Me.columnUcet.MaxLength = 50
            Me.columnSchv.MaxLength = 50
            Me.columnPop.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_PrikazyRow() As T_PrikazyRow
            Return CType(Me.NewRow,T_PrikazyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_PrikazyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_PrikazyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_PrikazyRowChangedEvent) Is Nothing) Then
                RaiseEvent T_PrikazyRowChanged(Me, New T_PrikazyRowChangeEvent(CType(e.Row,T_PrikazyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_PrikazyRowChangingEvent) Is Nothing) Then
                RaiseEvent T_PrikazyRowChanging(Me, New T_PrikazyRowChangeEvent(CType(e.Row,T_PrikazyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_PrikazyRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_PrikazyRowDeleted(Me, New T_PrikazyRowChangeEvent(CType(e.Row,T_PrikazyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_PrikazyRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_PrikazyRowDeleting(Me, New T_PrikazyRowChangeEvent(CType(e.Row,T_PrikazyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_PrikazyRow(ByVal row As T_PrikazyRow)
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
            attribute2.FixedValue = "T_PrikazyDataTable"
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
    Partial Public Class T_Prikazy_2017DataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Prikazy_2017Row)
        
        Private columnKodPrikaz As Global.System.Data.DataColumn
        
        Private columnPrikaz As Global.System.Data.DataColumn
        
        Private columnUcet As Global.System.Data.DataColumn
        
        Private columnTermin As Global.System.Data.DataColumn
        
        Private columnDatV As Global.System.Data.DataColumn
        
        Private columnDatK As Global.System.Data.DataColumn
        
        Private columnSchv As Global.System.Data.DataColumn
        
        Private columnHod As Global.System.Data.DataColumn
        
        Private columnMzdyN As Global.System.Data.DataColumn
        
        Private columnHods As Global.System.Data.DataColumn
        
        Private columnMzdyS As Global.System.Data.DataColumn
        
        Private columnRoz As Global.System.Data.DataColumn
        
        Private columnCenaM As Global.System.Data.DataColumn
        
        Private columnPop As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Prikazy_2017"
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
        Public ReadOnly Property KodPrikazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodPrikaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrikazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrikaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UcetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TerminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SchvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MzdyNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMzdyN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHods
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MzdySColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMzdyS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RozColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CenaMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCenaM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPop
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Prikazy_2017Row
            Get
                Return CType(Me.Rows(index),T_Prikazy_2017Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Prikazy_2017RowChanging As T_Prikazy_2017RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Prikazy_2017RowChanged As T_Prikazy_2017RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Prikazy_2017RowDeleting As T_Prikazy_2017RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Prikazy_2017RowDeleted As T_Prikazy_2017RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_Prikazy_2017Row(ByVal row As T_Prikazy_2017Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_Prikazy_2017Row(ByVal Prikaz As String, ByVal Ucet As String, ByVal Termin As Date, ByVal DatV As Date, ByVal DatK As Date, ByVal Schv As String, ByVal Hod As Decimal, ByVal MzdyN As Decimal, ByVal Hods As Decimal, ByVal MzdyS As Decimal, ByVal Roz As Decimal, ByVal CenaM As Decimal, ByVal Pop As String) As T_Prikazy_2017Row
            Dim rowT_Prikazy_2017Row As T_Prikazy_2017Row = CType(Me.NewRow,T_Prikazy_2017Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Prikaz, Ucet, Termin, DatV, DatK, Schv, Hod, MzdyN, Hods, MzdyS, Roz, CenaM, Pop}
            rowT_Prikazy_2017Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Prikazy_2017Row)
            Return rowT_Prikazy_2017Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Prikazy_2017DataTable = CType(MyBase.Clone,T_Prikazy_2017DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Prikazy_2017DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKodPrikaz = MyBase.Columns("KodPrikaz")
            Me.columnPrikaz = MyBase.Columns("Prikaz")
            Me.columnUcet = MyBase.Columns("Ucet")
            Me.columnTermin = MyBase.Columns("Termin")
            Me.columnDatV = MyBase.Columns("DatV")
            Me.columnDatK = MyBase.Columns("DatK")
            Me.columnSchv = MyBase.Columns("Schv")
            Me.columnHod = MyBase.Columns("Hod")
            Me.columnMzdyN = MyBase.Columns("MzdyN")
            Me.columnHods = MyBase.Columns("Hods")
            Me.columnMzdyS = MyBase.Columns("MzdyS")
            Me.columnRoz = MyBase.Columns("Roz")
            Me.columnCenaM = MyBase.Columns("CenaM")
            Me.columnPop = MyBase.Columns("Pop")
        End Sub
        
    End Class
    
End Class
