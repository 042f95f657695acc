Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Pracoviska_Plan_RocnyDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Pracoviska_Plan_RocnyRow)
        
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
        Public ReadOnly Property PlanRokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanRok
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Pracoviska_Plan_RocnyRow
            Get
                Return CType(Me.Rows(index),T_Pracoviska_Plan_RocnyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Pracoviska_Plan_RocnyRowChanging As T_Pracoviska_Plan_RocnyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Pracoviska_Plan_RocnyRowChanged As T_Pracoviska_Plan_RocnyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Pracoviska_Plan_RocnyRowDeleting As T_Pracoviska_Plan_RocnyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Pracoviska_Plan_RocnyRowDeleted As T_Pracoviska_Plan_RocnyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_Pracoviska_Plan_RocnyRow(ByVal row As T_Pracoviska_Plan_RocnyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_Pracoviska_Plan_RocnyRow(ByVal parentT_Cis_RokyRowByFK_T_Pracoviska_Plan_T_Cis_Roky As T_Cis_RokyRow, ByVal parentT_PracoviskaRowByFK_T_Pracoviska_Plan_Rocny_T_Pracoviska As T_PracoviskaRow, ByVal Sadzba As Decimal, ByVal PriemPlanHodin As Decimal, ByVal PlanMes01 As Integer, ByVal PlanMes02 As Integer, ByVal PlanMes03 As Integer, ByVal PlanMes04 As Integer, ByVal PlanMes05 As Integer, ByVal PlanMes06 As Integer, ByVal PlanMes07 As Integer, ByVal PlanMes08 As Integer, ByVal PlanMes09 As Integer, ByVal PlanMes10 As Integer, ByVal PlanMes11 As Integer, ByVal PlanMes12 As Integer, ByVal PlanRok As Integer) As T_Pracoviska_Plan_RocnyRow
            Dim rowT_Pracoviska_Plan_RocnyRow As T_Pracoviska_Plan_RocnyRow = CType(Me.NewRow,T_Pracoviska_Plan_RocnyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Sadzba, PriemPlanHodin, PlanMes01, PlanMes02, PlanMes03, PlanMes04, PlanMes05, PlanMes06, PlanMes07, PlanMes08, PlanMes09, PlanMes10, PlanMes11, PlanMes12, PlanRok}
            If (Not (parentT_Cis_RokyRowByFK_T_Pracoviska_Plan_T_Cis_Roky) Is Nothing) Then
                columnValuesArray(1) = parentT_Cis_RokyRowByFK_T_Pracoviska_Plan_T_Cis_Roky(0)
            End If
            If (Not (parentT_PracoviskaRowByFK_T_Pracoviska_Plan_Rocny_T_Pracoviska) Is Nothing) Then
                columnValuesArray(2) = parentT_PracoviskaRowByFK_T_Pracoviska_Plan_Rocny_T_Pracoviska(0)
            End If
            rowT_Pracoviska_Plan_RocnyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Pracoviska_Plan_RocnyRow)
            Return rowT_Pracoviska_Plan_RocnyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKodPlanPrac(ByVal KodPlanPrac As Integer) As T_Pracoviska_Plan_RocnyRow
            Return CType(Me.Rows.Find(New Object() {KodPlanPrac}),T_Pracoviska_Plan_RocnyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Pracoviska_Plan_RocnyDataTable = CType(MyBase.Clone,T_Pracoviska_Plan_RocnyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Pracoviska_Plan_RocnyDataTable()
        End Function
        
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
            Me.columnPlanRok = MyBase.Columns("PlanRok")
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
            Me.columnPlanRok = New Global.System.Data.DataColumn("PlanRok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanRok)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKodPlanPrac}, true))
            Me.columnKodPlanPrac.AutoIncrement = true
            Me.columnKodPlanPrac.AutoIncrementSeed = -1
            Me.columnKodPlanPrac.AutoIncrementStep = -1
            Me.columnKodPlanPrac.AllowDBNull = false
            Me.columnKodPlanPrac.ReadOnly = true
            Me.columnKodPlanPrac.Unique = true
            Me.columnPlanRok.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Pracoviska_Plan_RocnyRow() As T_Pracoviska_Plan_RocnyRow
            Return CType(Me.NewRow,T_Pracoviska_Plan_RocnyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Pracoviska_Plan_RocnyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Pracoviska_Plan_RocnyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Pracoviska_Plan_RocnyRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Pracoviska_Plan_RocnyRowChanged(Me, New T_Pracoviska_Plan_RocnyRowChangeEvent(CType(e.Row,T_Pracoviska_Plan_RocnyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Pracoviska_Plan_RocnyRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Pracoviska_Plan_RocnyRowChanging(Me, New T_Pracoviska_Plan_RocnyRowChangeEvent(CType(e.Row,T_Pracoviska_Plan_RocnyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Pracoviska_Plan_RocnyRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Pracoviska_Plan_RocnyRowDeleted(Me, New T_Pracoviska_Plan_RocnyRowChangeEvent(CType(e.Row,T_Pracoviska_Plan_RocnyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Pracoviska_Plan_RocnyRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Pracoviska_Plan_RocnyRowDeleting(Me, New T_Pracoviska_Plan_RocnyRowChangeEvent(CType(e.Row,T_Pracoviska_Plan_RocnyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Pracoviska_Plan_RocnyRow(ByVal row As T_Pracoviska_Plan_RocnyRow)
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
            attribute2.FixedValue = "T_Pracoviska_Plan_RocnyDataTable"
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
    Partial Public Class T_PridHodnPlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_PridHodnPlanRow)
        
        Private columnKod As Global.System.Data.DataColumn
        
        Private columnRok As Global.System.Data.DataColumn
        
        Private columnMesiac As Global.System.Data.DataColumn
        
        Private columnPlanVynosy As Global.System.Data.DataColumn
        
        Private columnPlanMatNakl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_PridHodnPlan"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PridHodnPlanRowChanging As T_PridHodnPlanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PridHodnPlanRowChanged As T_PridHodnPlanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PridHodnPlanRowDeleting As T_PridHodnPlanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PridHodnPlanRowDeleted As T_PridHodnPlanRowChangeEventHandler
        
    End Class
    
End Class
