Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_UzivateliaDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_UzivateliaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_UzivateliaRow( _
                    ByVal Aktiv As Boolean,  _
                    ByVal Login As String,  _
                    ByVal Meno As String,  _
                    ByVal Inicialy As String,  _
                    ByVal Tel As String,  _
                    ByVal Mobil As String,  _
                    ByVal Email As String,  _
                    ByVal FunkciaSK As String,  _
                    ByVal FunkciaEn As String,  _
                    ByVal Vyt As Integer,  _
                    ByVal DatVyt As Date,  _
                    ByVal PristProgram As Boolean,  _
                    ByVal Admin As Boolean,  _
                    ByVal Heslo As String,  _
                    ByVal parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist As T_Cis_DruhyPristRow,  _
                    ByVal parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist1 As T_Cis_DruhyPristRow,  _
                    ByVal parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist2 As T_Cis_DruhyPristRow,  _
                    ByVal parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist3 As T_Cis_DruhyPristRow,  _
                    ByVal AutoImport As Boolean) As T_UzivateliaRow
            Dim rowT_UzivateliaRow As T_UzivateliaRow = CType(Me.NewRow,T_UzivateliaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Aktiv, Login, Meno, Inicialy, Tel, Mobil, Email, FunkciaSK, FunkciaEn, Vyt, DatVyt, PristProgram, Admin, Heslo, Nothing, Nothing, Nothing, Nothing, AutoImport}
            If (Not (parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist) Is Nothing) Then
                columnValuesArray(15) = parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist(0)
            End If
            If (Not (parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist1) Is Nothing) Then
                columnValuesArray(16) = parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist1(0)
            End If
            If (Not (parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist2) Is Nothing) Then
                columnValuesArray(17) = parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist2(0)
            End If
            If (Not (parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist3) Is Nothing) Then
                columnValuesArray(18) = parentT_Cis_DruhyPristRowByFK_T_Uzivatelia_T_Cis_DruhyPrist3(0)
            End If
            rowT_UzivateliaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_UzivateliaRow)
            Return rowT_UzivateliaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKodUziv(ByVal KodUziv As Integer) As T_UzivateliaRow
            Return CType(Me.Rows.Find(New Object() {KodUziv}),T_UzivateliaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_UzivateliaDataTable = CType(MyBase.Clone,T_UzivateliaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_UzivateliaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKodUziv = MyBase.Columns("KodUziv")
            Me.columnAktiv = MyBase.Columns("Aktiv")
            Me.columnLogin = MyBase.Columns("Login")
            Me.columnMeno = MyBase.Columns("Meno")
            Me.columnInicialy = MyBase.Columns("Inicialy")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnMobil = MyBase.Columns("Mobil")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnFunkciaSK = MyBase.Columns("FunkciaSK")
            Me.columnFunkciaEn = MyBase.Columns("FunkciaEn")
            Me.columnVyt = MyBase.Columns("Vyt")
            Me.columnDatVyt = MyBase.Columns("DatVyt")
            Me.columnPristProgram = MyBase.Columns("PristProgram")
            Me.columnAdmin = MyBase.Columns("Admin")
            Me.columnHeslo = MyBase.Columns("Heslo")
            Me.columnPristVyroba = MyBase.Columns("PristVyroba")
            Me.columnPristTrzby = MyBase.Columns("PristTrzby")
            Me.columnPristObj = MyBase.Columns("PristObj")
            Me.columnPristUctDennik = MyBase.Columns("PristUctDennik")
            Me.columnAutoImport = MyBase.Columns("AutoImport")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKodUziv = New Global.System.Data.DataColumn("KodUziv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodUziv)
            Me.columnAktiv = New Global.System.Data.DataColumn("Aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv)
            Me.columnLogin = New Global.System.Data.DataColumn("Login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin)
            Me.columnMeno = New Global.System.Data.DataColumn("Meno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeno)
            Me.columnInicialy = New Global.System.Data.DataColumn("Inicialy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInicialy)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMobil = New Global.System.Data.DataColumn("Mobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobil)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnFunkciaSK = New Global.System.Data.DataColumn("FunkciaSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkciaSK)
            Me.columnFunkciaEn = New Global.System.Data.DataColumn("FunkciaEn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkciaEn)
            Me.columnVyt = New Global.System.Data.DataColumn("Vyt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVyt)
            Me.columnDatVyt = New Global.System.Data.DataColumn("DatVyt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatVyt)
            Me.columnPristProgram = New Global.System.Data.DataColumn("PristProgram", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPristProgram)
            Me.columnAdmin = New Global.System.Data.DataColumn("Admin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmin)
            Me.columnHeslo = New Global.System.Data.DataColumn("Heslo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeslo)
            Me.columnPristVyroba = New Global.System.Data.DataColumn("PristVyroba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPristVyroba)
            Me.columnPristTrzby = New Global.System.Data.DataColumn("PristTrzby", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPristTrzby)
            Me.columnPristObj = New Global.System.Data.DataColumn("PristObj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPristObj)
            Me.columnPristUctDennik = New Global.System.Data.DataColumn("PristUctDennik", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPristUctDennik)
            Me.columnAutoImport = New Global.System.Data.DataColumn("AutoImport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoImport)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKodUziv}, true))
            Me.columnKodUziv.AutoIncrement = true
            Me.columnKodUziv.AutoIncrementSeed = -1
            Me.columnKodUziv.AutoIncrementStep = -1
            Me.columnKodUziv.AllowDBNull = false
            Me.columnKodUziv.ReadOnly = true
            Me.columnKodUziv.Unique = true
            Me.columnAktiv.AllowDBNull = false
            Me.columnLogin.MaxLength = 20
            Me.columnMeno.MaxLength = 50
            Me.columnInicialy.MaxLength = 2
            Me.columnTel.MaxLength = 50
            Me.columnMobil.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnFunkciaSK.MaxLength = 50
            Me.columnFunkciaEn.MaxLength = 50
            Me.columnHeslo.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_UzivateliaRow() As T_UzivateliaRow
            Return CType(Me.NewRow,T_UzivateliaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_UzivateliaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_UzivateliaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_UzivateliaRowChanged(Me, New T_UzivateliaRowChangeEvent(CType(e.Row,T_UzivateliaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_UzivateliaRowChanging(Me, New T_UzivateliaRowChangeEvent(CType(e.Row,T_UzivateliaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_UzivateliaRowDeleted(Me, New T_UzivateliaRowChangeEvent(CType(e.Row,T_UzivateliaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_UzivateliaRowDeleting(Me, New T_UzivateliaRowChangeEvent(CType(e.Row,T_UzivateliaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_UzivateliaRow(ByVal row As T_UzivateliaRow)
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
            attribute2.FixedValue = "T_UzivateliaDataTable"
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
    Partial Public Class T_VykVyrMesPracDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_VykVyrMesPracRow)
        
        Private columnKod As Global.System.Data.DataColumn
        
        Private columnRok As Global.System.Data.DataColumn
        
        Private columnMesiac As Global.System.Data.DataColumn
        
        Private columnKodPrac As Global.System.Data.DataColumn
        
        Private columnNazovPracoviska As Global.System.Data.DataColumn
        
        Private columnCisloPracKalk As Global.System.Data.DataColumn
        
        Private columnPlanHod As Global.System.Data.DataColumn
        
        Private columnPlanVyk As Global.System.Data.DataColumn
        
        Private columnSkutHod As Global.System.Data.DataColumn
        
        Private columnSkutVyk As Global.System.Data.DataColumn
        
        Private columnPercVyk As Global.System.Data.DataColumn
        
        Private columnKritVyk As Global.System.Data.DataColumn
        
        Private columnKritHod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_VykVyrMesPrac"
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
        Public ReadOnly Property RokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRok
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
        Public ReadOnly Property KodPracColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodPrac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NazovPracoviskaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazovPracoviska
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CisloPracKalkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCisloPracKalk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanHodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanHod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanVykColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanVyk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutVykColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutVyk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercVykColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercVyk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KritVykColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKritVyk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KritHodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKritHod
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_VykVyrMesPracRow
            Get
                Return CType(Me.Rows(index),T_VykVyrMesPracRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_VykVyrMesPracRowChanging As T_VykVyrMesPracRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_VykVyrMesPracRowChanged As T_VykVyrMesPracRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_VykVyrMesPracRowDeleting As T_VykVyrMesPracRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_VykVyrMesPracRowDeleted As T_VykVyrMesPracRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_VykVyrMesPracRow(ByVal row As T_VykVyrMesPracRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
