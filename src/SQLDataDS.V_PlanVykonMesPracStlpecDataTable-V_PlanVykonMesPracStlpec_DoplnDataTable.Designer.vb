Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_PlanVykonMesPracStlpecDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_PlanVykonMesPracStlpecRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKodPlanPrac = MyBase.Columns("KodPlanPrac")
            Me.columnRok = MyBase.Columns("Rok")
            Me.columnKodPrac = MyBase.Columns("KodPrac")
            Me.columnSadzba = MyBase.Columns("Sadzba")
            Me.columnPriemPlanHodin = MyBase.Columns("PriemPlanHodin")
            Me.columnPlanMes01 = MyBase.Columns("PlanMes01")
            Me.columnPlanMes02 = MyBase.Columns("PlanMes02")
            Me.columnPlanMes03 = MyBase.Columns("PlanMes03")
            Me.columnPlanMes04 = MyBase.Columns("PlanMes04")
            Me.columnPlanMes05 = MyBase.Columns("PlanMes05")
            Me.columnPlanMes06 = MyBase.Columns("PlanMes06")
            Me.columnPlanMes07 = MyBase.Columns("PlanMes07")
            Me.columnPlanMes08 = MyBase.Columns("PlanMes08")
            Me.columnPlanMes09 = MyBase.Columns("PlanMes09")
            Me.columnPlanMes10 = MyBase.Columns("PlanMes10")
            Me.columnPlanMes11 = MyBase.Columns("PlanMes11")
            Me.columnPlanMes12 = MyBase.Columns("PlanMes12")
            Me.columnSkutHod01 = MyBase.Columns("SkutHod01")
            Me.columnSkutHod02 = MyBase.Columns("SkutHod02")
            Me.columnSkutHod03 = MyBase.Columns("SkutHod03")
            Me.columnSkutHod04 = MyBase.Columns("SkutHod04")
            Me.columnSkutHod05 = MyBase.Columns("SkutHod05")
            Me.columnSkutHod06 = MyBase.Columns("SkutHod06")
            Me.columnSkutHod07 = MyBase.Columns("SkutHod07")
            Me.columnSkutHod08 = MyBase.Columns("SkutHod08")
            Me.columnSkutHod09 = MyBase.Columns("SkutHod09")
            Me.columnSkutHod10 = MyBase.Columns("SkutHod10")
            Me.columnSkutHod11 = MyBase.Columns("SkutHod11")
            Me.columnSkutHod12 = MyBase.Columns("SkutHod12")
            Me.columnNazovPracoviska = MyBase.Columns("NazovPracoviska")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKodPlanPrac = New Global.System.Data.DataColumn("KodPlanPrac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodPlanPrac)
            Me.columnRok = New Global.System.Data.DataColumn("Rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRok)
            Me.columnKodPrac = New Global.System.Data.DataColumn("KodPrac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodPrac)
            Me.columnSadzba = New Global.System.Data.DataColumn("Sadzba", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSadzba)
            Me.columnPriemPlanHodin = New Global.System.Data.DataColumn("PriemPlanHodin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriemPlanHodin)
            Me.columnPlanMes01 = New Global.System.Data.DataColumn("PlanMes01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes01)
            Me.columnPlanMes02 = New Global.System.Data.DataColumn("PlanMes02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes02)
            Me.columnPlanMes03 = New Global.System.Data.DataColumn("PlanMes03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes03)
            Me.columnPlanMes04 = New Global.System.Data.DataColumn("PlanMes04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes04)
            Me.columnPlanMes05 = New Global.System.Data.DataColumn("PlanMes05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes05)
            Me.columnPlanMes06 = New Global.System.Data.DataColumn("PlanMes06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes06)
            Me.columnPlanMes07 = New Global.System.Data.DataColumn("PlanMes07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes07)
            Me.columnPlanMes08 = New Global.System.Data.DataColumn("PlanMes08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes08)
            Me.columnPlanMes09 = New Global.System.Data.DataColumn("PlanMes09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes09)
            Me.columnPlanMes10 = New Global.System.Data.DataColumn("PlanMes10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes10)
            Me.columnPlanMes11 = New Global.System.Data.DataColumn("PlanMes11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes11)
            Me.columnPlanMes12 = New Global.System.Data.DataColumn("PlanMes12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanMes12)
            Me.columnSkutHod01 = New Global.System.Data.DataColumn("SkutHod01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod01)
            Me.columnSkutHod02 = New Global.System.Data.DataColumn("SkutHod02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod02)
            Me.columnSkutHod03 = New Global.System.Data.DataColumn("SkutHod03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod03)
            Me.columnSkutHod04 = New Global.System.Data.DataColumn("SkutHod04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod04)
            Me.columnSkutHod05 = New Global.System.Data.DataColumn("SkutHod05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod05)
            Me.columnSkutHod06 = New Global.System.Data.DataColumn("SkutHod06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod06)
            Me.columnSkutHod07 = New Global.System.Data.DataColumn("SkutHod07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod07)
            Me.columnSkutHod08 = New Global.System.Data.DataColumn("SkutHod08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod08)
            Me.columnSkutHod09 = New Global.System.Data.DataColumn("SkutHod09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod09)
            Me.columnSkutHod10 = New Global.System.Data.DataColumn("SkutHod10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod10)
            Me.columnSkutHod11 = New Global.System.Data.DataColumn("SkutHod11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod11)
            Me.columnSkutHod12 = New Global.System.Data.DataColumn("SkutHod12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkutHod12)
            Me.columnNazovPracoviska = New Global.System.Data.DataColumn("NazovPracoviska", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazovPracoviska)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKodPlanPrac}, false))
            Me.columnKodPlanPrac.Unique = true
            Me.columnSkutHod01.ReadOnly = true
            Me.columnSkutHod02.ReadOnly = true
            Me.columnSkutHod03.ReadOnly = true
            Me.columnSkutHod04.ReadOnly = true
            Me.columnSkutHod05.ReadOnly = true
            Me.columnSkutHod06.ReadOnly = true
            Me.columnSkutHod07.ReadOnly = true
            Me.columnSkutHod08.ReadOnly = true
            Me.columnSkutHod09.ReadOnly = true
            Me.columnSkutHod10.ReadOnly = true
            Me.columnSkutHod11.ReadOnly = true
            Me.columnSkutHod12.ReadOnly = true
            Me.columnNazovPracoviska.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_PlanVykonMesPracStlpecRow() As V_PlanVykonMesPracStlpecRow
            Return CType(Me.NewRow,V_PlanVykonMesPracStlpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_PlanVykonMesPracStlpecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_PlanVykonMesPracStlpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_PlanVykonMesPracStlpecRowChanged(Me, New V_PlanVykonMesPracStlpecRowChangeEvent(CType(e.Row,V_PlanVykonMesPracStlpecRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_PlanVykonMesPracStlpecRowChanging(Me, New V_PlanVykonMesPracStlpecRowChangeEvent(CType(e.Row,V_PlanVykonMesPracStlpecRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_PlanVykonMesPracStlpecRowDeleted(Me, New V_PlanVykonMesPracStlpecRowChangeEvent(CType(e.Row,V_PlanVykonMesPracStlpecRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_PlanVykonMesPracStlpecRowDeleting(Me, New V_PlanVykonMesPracStlpecRowChangeEvent(CType(e.Row,V_PlanVykonMesPracStlpecRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_PlanVykonMesPracStlpecRow(ByVal row As V_PlanVykonMesPracStlpecRow)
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
            attribute2.FixedValue = "V_PlanVykonMesPracStlpecDataTable"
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
    Partial Public Class V_PlanVykonMesPracStlpec_DoplnDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_PlanVykonMesPracStlpec_DoplnRow)
        
        Private columnKodPlanPrac As Global.System.Data.DataColumn
        
        Private columnRok As Global.System.Data.DataColumn
        
        Private columnKodPrac As Global.System.Data.DataColumn
        
        Private columnSadzba As Global.System.Data.DataColumn
        
        Private columnPriemPlanHodin As Global.System.Data.DataColumn
        
        Private columnPlanMes01 As Global.System.Data.DataColumn
        
        Private columnPlanMes02 As Global.System.Data.DataColumn
        
        Private columnPlanMes03 As Global.System.Data.DataColumn
        
        Private columnPlanMes04 As Global.System.Data.DataColumn
        
        Private columnPlanMes05 As Global.System.Data.DataColumn
        
        Private columnPlanMes06 As Global.System.Data.DataColumn
        
        Private columnPlanMes07 As Global.System.Data.DataColumn
        
        Private columnPlanMes08 As Global.System.Data.DataColumn
        
        Private columnPlanMes09 As Global.System.Data.DataColumn
        
        Private columnPlanMes10 As Global.System.Data.DataColumn
        
        Private columnPlanMes11 As Global.System.Data.DataColumn
        
        Private columnPlanMes12 As Global.System.Data.DataColumn
        
        Private columnSkutHod01 As Global.System.Data.DataColumn
        
        Private columnSkutHod02 As Global.System.Data.DataColumn
        
        Private columnSkutHod03 As Global.System.Data.DataColumn
        
        Private columnSkutHod04 As Global.System.Data.DataColumn
        
        Private columnSkutHod05 As Global.System.Data.DataColumn
        
        Private columnSkutHod06 As Global.System.Data.DataColumn
        
        Private columnSkutHod07 As Global.System.Data.DataColumn
        
        Private columnSkutHod08 As Global.System.Data.DataColumn
        
        Private columnSkutHod09 As Global.System.Data.DataColumn
        
        Private columnSkutHod10 As Global.System.Data.DataColumn
        
        Private columnSkutHod11 As Global.System.Data.DataColumn
        
        Private columnSkutHod12 As Global.System.Data.DataColumn
        
        Private columnVykonPlan01 As Global.System.Data.DataColumn
        
        Private columnVykonPlan02 As Global.System.Data.DataColumn
        
        Private columnVykonPlan03 As Global.System.Data.DataColumn
        
        Private columnVykonPlan04 As Global.System.Data.DataColumn
        
        Private columnVykonPlan05 As Global.System.Data.DataColumn
        
        Private columnVykonPlan06 As Global.System.Data.DataColumn
        
        Private columnVykonPlan07 As Global.System.Data.DataColumn
        
        Private columnVykonPlan08 As Global.System.Data.DataColumn
        
        Private columnVykonPlan09 As Global.System.Data.DataColumn
        
        Private columnVykonPlan10 As Global.System.Data.DataColumn
        
        Private columnVykonPlan11 As Global.System.Data.DataColumn
        
        Private columnVykonPlan12 As Global.System.Data.DataColumn
        
        Private columnVykonSkut01 As Global.System.Data.DataColumn
        
        Private columnVykonSkut02 As Global.System.Data.DataColumn
        
        Private columnVykonSkut03 As Global.System.Data.DataColumn
        
        Private columnVykonSkut04 As Global.System.Data.DataColumn
        
        Private columnVykonSkut05 As Global.System.Data.DataColumn
        
        Private columnVykonSkut06 As Global.System.Data.DataColumn
        
        Private columnVykonSkut07 As Global.System.Data.DataColumn
        
        Private columnVykonSkut08 As Global.System.Data.DataColumn
        
        Private columnVykonSkut09 As Global.System.Data.DataColumn
        
        Private columnVykonSkut10 As Global.System.Data.DataColumn
        
        Private columnVykonSkut11 As Global.System.Data.DataColumn
        
        Private columnVykonSkut12 As Global.System.Data.DataColumn
        
        Private columnNazovPracoviska As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_PlanVykonMesPracStlpec_Dopln"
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
        Public ReadOnly Property KodPlanPracColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodPlanPrac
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
        Public ReadOnly Property KodPracColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodPrac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SadzbaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSadzba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriemPlanHodinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriemPlanHodin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlanMes12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanMes12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod05
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_PlanVykonMesPracStlpec_DoplnRowChanging As V_PlanVykonMesPracStlpec_DoplnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_PlanVykonMesPracStlpec_DoplnRowChanged As V_PlanVykonMesPracStlpec_DoplnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_PlanVykonMesPracStlpec_DoplnRowDeleting As V_PlanVykonMesPracStlpec_DoplnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_PlanVykonMesPracStlpec_DoplnRowDeleted As V_PlanVykonMesPracStlpec_DoplnRowChangeEventHandler
        
    End Class
    
End Class
