Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MachineAlarmsTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of MachineAlarmsTableRow)
        
        Private columnStroj As Global.System.Data.DataColumn
        
        Private column_ As Global.System.Data.DataColumn
        
        Private columnChyba As Global.System.Data.DataColumn
        
        Private columnTřída_chyb As Global.System.Data.DataColumn
        
        Private columnSkupina_chyb As Global.System.Data.DataColumn
        
        Private columnHlášeno As Global.System.Data.DataColumn
        
        Private columnPotvrzeno As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddMachineAlarmsTableRow(ByVal row As MachineAlarmsTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddMachineAlarmsTableRow(ByVal Stroj As String, ByVal __ As String, ByVal Chyba As String, ByVal Třída_chyb As String, ByVal Skupina_chyb As String, ByVal Hlášeno As Date, ByVal Potvrzeno As String) As MachineAlarmsTableRow
            Dim rowMachineAlarmsTableRow As MachineAlarmsTableRow = CType(Me.NewRow,MachineAlarmsTableRow)
            Dim columnValuesArray() As Object = New Object() {Stroj, __, Chyba, Třída_chyb, Skupina_chyb, Hlášeno, Potvrzeno}
            rowMachineAlarmsTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMachineAlarmsTableRow)
            Return rowMachineAlarmsTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MachineAlarmsTableDataTable = CType(MyBase.Clone,MachineAlarmsTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MachineAlarmsTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnStroj = MyBase.Columns("Stroj")
            Me.column_ = MyBase.Columns("_")
            Me.columnChyba = MyBase.Columns("Chyba")
            Me.columnTřída_chyb = MyBase.Columns("Třída_chyb")
            Me.columnSkupina_chyb = MyBase.Columns("Skupina_chyb")
            Me.columnHlášeno = MyBase.Columns("Hlášeno")
            Me.columnPotvrzeno = MyBase.Columns("Potvrzeno")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnStroj = New Global.System.Data.DataColumn("Stroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStroj)
            Me.column_ = New Global.System.Data.DataColumn("_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Column")
            Me.column_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_")
            Me.column_.ExtendedProperties.Add("Generator_UserColumnName", "_")
            MyBase.Columns.Add(Me.column_)
            Me.columnChyba = New Global.System.Data.DataColumn("Chyba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChyba)
            Me.columnTřída_chyb = New Global.System.Data.DataColumn("Třída_chyb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTřída_chyb)
            Me.columnSkupina_chyb = New Global.System.Data.DataColumn("Skupina_chyb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupina_chyb)
            Me.columnHlášeno = New Global.System.Data.DataColumn("Hlášeno", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHlášeno)
            Me.columnPotvrzeno = New Global.System.Data.DataColumn("Potvrzeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotvrzeno)
            Me.columnStroj.AllowDBNull = false
            Me.columnStroj.MaxLength = 50
            Me.column_.AllowDBNull = false
            Me.column_.MaxLength = 50
            Me.columnChyba.AllowDBNull = false
            Me.columnChyba.MaxLength = 100
            Me.columnTřída_chyb.AllowDBNull = false
            Me.columnTřída_chyb.MaxLength = 50
            Me.columnSkupina_chyb.AllowDBNull = false
            Me.columnSkupina_chyb.MaxLength = 50
            Me.columnHlášeno.AllowDBNull = false
            Me.columnPotvrzeno.AllowDBNull = false
            Me.columnPotvrzeno.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewMachineAlarmsTableRow() As MachineAlarmsTableRow
            Return CType(Me.NewRow,MachineAlarmsTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MachineAlarmsTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MachineAlarmsTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MachineAlarmsTableRowChanged(Me, New MachineAlarmsTableRowChangeEvent(CType(e.Row,MachineAlarmsTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MachineAlarmsTableRowChanging(Me, New MachineAlarmsTableRowChangeEvent(CType(e.Row,MachineAlarmsTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MachineAlarmsTableRowDeleted(Me, New MachineAlarmsTableRowChangeEvent(CType(e.Row,MachineAlarmsTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MachineAlarmsTableRowDeleting(Me, New MachineAlarmsTableRowChangeEvent(CType(e.Row,MachineAlarmsTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveMachineAlarmsTableRow(ByVal row As MachineAlarmsTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "MachineAlarmsTableDataTable"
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
    Partial Public Class MachineAlarmsTable_052023DataTable
        Inherits Global.System.Data.TypedTableBase(Of MachineAlarmsTable_052023Row)
        
        Private columnStroj As Global.System.Data.DataColumn
        
        Private column_ As Global.System.Data.DataColumn
        
        Private columnChyba As Global.System.Data.DataColumn
        
        Private columnTřída_chyb As Global.System.Data.DataColumn
        
        Private columnSkupina_chyb As Global.System.Data.DataColumn
        
        Private columnHlášeno As Global.System.Data.DataColumn
        
        Private columnPotvrzeno As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New
            Me.TableName = "MachineAlarmsTable 052023"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property StrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property _Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChybaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChyba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Třída_chybColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTřída_chyb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Skupina_chybColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkupina_chyb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HlášenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHlášeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PotvrzenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotvrzeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MachineAlarmsTable_052023Row
            Get
                Return CType(Me.Rows(index),MachineAlarmsTable_052023Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event MachineAlarmsTable_052023RowChanging As MachineAlarmsTable_052023RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event MachineAlarmsTable_052023RowChanged As MachineAlarmsTable_052023RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event MachineAlarmsTable_052023RowDeleting As MachineAlarmsTable_052023RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event MachineAlarmsTable_052023RowDeleted As MachineAlarmsTable_052023RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddMachineAlarmsTable_052023Row(ByVal row As MachineAlarmsTable_052023Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddMachineAlarmsTable_052023Row(ByVal Stroj As String, ByVal __ As String, ByVal Chyba As String, ByVal Třída_chyb As String, ByVal Skupina_chyb As String, ByVal Hlášeno As Date, ByVal Potvrzeno As String) As MachineAlarmsTable_052023Row
            Dim rowMachineAlarmsTable_052023Row As MachineAlarmsTable_052023Row = CType(Me.NewRow,MachineAlarmsTable_052023Row)
            Dim columnValuesArray() As Object = New Object() {Stroj, __, Chyba, Třída_chyb, Skupina_chyb, Hlášeno, Potvrzeno}
            rowMachineAlarmsTable_052023Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMachineAlarmsTable_052023Row)
            Return rowMachineAlarmsTable_052023Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MachineAlarmsTable_052023DataTable = CType(MyBase.Clone,MachineAlarmsTable_052023DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MachineAlarmsTable_052023DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnStroj = MyBase.Columns("Stroj")
            Me.column_ = MyBase.Columns("_")
            Me.columnChyba = MyBase.Columns("Chyba")
            Me.columnTřída_chyb = MyBase.Columns("Třída_chyb")
            Me.columnSkupina_chyb = MyBase.Columns("Skupina_chyb")
            Me.columnHlášeno = MyBase.Columns("Hlášeno")
            Me.columnPotvrzeno = MyBase.Columns("Potvrzeno")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnStroj = New Global.System.Data.DataColumn("Stroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStroj)
            Me.column_ = New Global.System.Data.DataColumn("_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Column")
            Me.column_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_")
            Me.column_.ExtendedProperties.Add("Generator_UserColumnName", "_")
            MyBase.Columns.Add(Me.column_)
            Me.columnChyba = New Global.System.Data.DataColumn("Chyba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChyba)
            Me.columnTřída_chyb = New Global.System.Data.DataColumn("Třída_chyb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTřída_chyb)
            Me.columnSkupina_chyb = New Global.System.Data.DataColumn("Skupina_chyb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupina_chyb)
            Me.columnHlášeno = New Global.System.Data.DataColumn("Hlášeno", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHlášeno)
            Me.columnPotvrzeno = New Global.System.Data.DataColumn("Potvrzeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotvrzeno)
            Me.columnStroj.AllowDBNull = false
            Me.columnStroj.MaxLength = 50
            Me.column_.AllowDBNull = false
            Me.column_.MaxLength = 50
            Me.columnChyba.AllowDBNull = false
            Me.columnChyba.MaxLength = 100
            Me.columnTřída_chyb.AllowDBNull = false
            Me.columnTřída_chyb.MaxLength = 50
            Me.columnSkupina_chyb.AllowDBNull = false
            Me.columnSkupina_chyb.MaxLength = 50
            Me.columnHlášeno.AllowDBNull = false
            Me.columnPotvrzeno.AllowDBNull = false
            Me.columnPotvrzeno.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewMachineAlarmsTable_052023Row() As MachineAlarmsTable_052023Row
            Return CType(Me.NewRow,MachineAlarmsTable_052023Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MachineAlarmsTable_052023Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MachineAlarmsTable_052023Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MachineAlarmsTable_052023RowChanged(Me, New MachineAlarmsTable_052023RowChangeEvent(CType(e.Row,MachineAlarmsTable_052023Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MachineAlarmsTable_052023RowChanging(Me, New MachineAlarmsTable_052023RowChangeEvent(CType(e.Row,MachineAlarmsTable_052023Row), e.Action))
        End Sub
        
    End Class
    
End Class
