Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZvarackyZaznamyPoDnochDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZvarackyZaznamyPoDnochRow)
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnZvaracka As Global.System.Data.DataColumn
        
        Private columnVyrobenychDielcov As Global.System.Data.DataColumn
        
        Private columnCasZapnutiaStroja As Global.System.Data.DataColumn
        
        Private columnCasVypnutiaStroja As Global.System.Data.DataColumn
        
        Private columnRok As Global.System.Data.DataColumn
        
        Private columnMesiac As Global.System.Data.DataColumn
        
        Private columnden As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CasVypnutiaStrojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCasVypnutiaStroja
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
        Public ReadOnly Property denColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnden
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_ZvarackyZaznamyPoDnochRow
            Get
                Return CType(Me.Rows(index),V_ZvarackyZaznamyPoDnochRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamyPoDnochRowChanging As V_ZvarackyZaznamyPoDnochRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamyPoDnochRowChanged As V_ZvarackyZaznamyPoDnochRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamyPoDnochRowDeleting As V_ZvarackyZaznamyPoDnochRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZvarackyZaznamyPoDnochRowDeleted As V_ZvarackyZaznamyPoDnochRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_ZvarackyZaznamyPoDnochRow(ByVal row As V_ZvarackyZaznamyPoDnochRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ZvarackyZaznamyPoDnochRow(ByVal Datum As Date, ByVal Zvaracka As String, ByVal VyrobenychDielcov As Integer, ByVal CasZapnutiaStroja As Date, ByVal CasVypnutiaStroja As Date, ByVal Rok As Integer, ByVal Mesiac As Integer, ByVal den As Integer) As V_ZvarackyZaznamyPoDnochRow
            Dim rowV_ZvarackyZaznamyPoDnochRow As V_ZvarackyZaznamyPoDnochRow = CType(Me.NewRow,V_ZvarackyZaznamyPoDnochRow)
            Dim columnValuesArray() As Object = New Object() {Datum, Zvaracka, VyrobenychDielcov, CasZapnutiaStroja, CasVypnutiaStroja, Rok, Mesiac, den}
            rowV_ZvarackyZaznamyPoDnochRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ZvarackyZaznamyPoDnochRow)
            Return rowV_ZvarackyZaznamyPoDnochRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDatum(ByVal Datum As Date) As V_ZvarackyZaznamyPoDnochRow
            Return CType(Me.Rows.Find(New Object() {Datum}),V_ZvarackyZaznamyPoDnochRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ZvarackyZaznamyPoDnochDataTable = CType(MyBase.Clone,V_ZvarackyZaznamyPoDnochDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ZvarackyZaznamyPoDnochDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnZvaracka = MyBase.Columns("Zvaracka")
            Me.columnVyrobenychDielcov = MyBase.Columns("VyrobenychDielcov")
            Me.columnCasZapnutiaStroja = MyBase.Columns("CasZapnutiaStroja")
            Me.columnCasVypnutiaStroja = MyBase.Columns("CasVypnutiaStroja")
            Me.columnRok = MyBase.Columns("Rok")
            Me.columnMesiac = MyBase.Columns("Mesiac")
            Me.columnden = MyBase.Columns("den")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnZvaracka = New Global.System.Data.DataColumn("Zvaracka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZvaracka)
            Me.columnVyrobenychDielcov = New Global.System.Data.DataColumn("VyrobenychDielcov", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVyrobenychDielcov)
            Me.columnCasZapnutiaStroja = New Global.System.Data.DataColumn("CasZapnutiaStroja", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasZapnutiaStroja)
            Me.columnCasVypnutiaStroja = New Global.System.Data.DataColumn("CasVypnutiaStroja", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasVypnutiaStroja)
            Me.columnRok = New Global.System.Data.DataColumn("Rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRok)
            Me.columnMesiac = New Global.System.Data.DataColumn("Mesiac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiac)
            Me.columnden = New Global.System.Data.DataColumn("den", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnden)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatum}, true))
            Me.columnDatum.AllowDBNull = false
            Me.columnDatum.Unique = true
            Me.columnZvaracka.MaxLength = 50
            Me.columnVyrobenychDielcov.ReadOnly = true
            Me.columnCasZapnutiaStroja.ReadOnly = true
            Me.columnCasVypnutiaStroja.ReadOnly = true
            Me.columnRok.ReadOnly = true
            Me.columnMesiac.ReadOnly = true
            Me.columnden.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_ZvarackyZaznamyPoDnochRow() As V_ZvarackyZaznamyPoDnochRow
            Return CType(Me.NewRow,V_ZvarackyZaznamyPoDnochRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_ZvarackyZaznamyPoDnochRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_ZvarackyZaznamyPoDnochRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_ZvarackyZaznamyPoDnochRowChangedEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamyPoDnochRowChanged(Me, New V_ZvarackyZaznamyPoDnochRowChangeEvent(CType(e.Row,V_ZvarackyZaznamyPoDnochRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_ZvarackyZaznamyPoDnochRowChangingEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamyPoDnochRowChanging(Me, New V_ZvarackyZaznamyPoDnochRowChangeEvent(CType(e.Row,V_ZvarackyZaznamyPoDnochRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_ZvarackyZaznamyPoDnochRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamyPoDnochRowDeleted(Me, New V_ZvarackyZaznamyPoDnochRowChangeEvent(CType(e.Row,V_ZvarackyZaznamyPoDnochRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_ZvarackyZaznamyPoDnochRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_ZvarackyZaznamyPoDnochRowDeleting(Me, New V_ZvarackyZaznamyPoDnochRowChangeEvent(CType(e.Row,V_ZvarackyZaznamyPoDnochRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_ZvarackyZaznamyPoDnochRow(ByVal row As V_ZvarackyZaznamyPoDnochRow)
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
            attribute2.FixedValue = "V_ZvarackyZaznamyPoDnochDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _1_9_2022___31_12_2022Row
        Inherits Global.System.Data.DataRow
        
        Private _table1_9_2022___31_12_2022 As _1_9_2022___31_12_2022DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table1_9_2022___31_12_2022 = CType(Me.Table,_1_9_2022___31_12_2022DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_0() As Date
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_0Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 0' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_1() As String
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 1' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_2() As String
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 2' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_3() As Integer
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 3' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 4' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 5' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 6' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 7' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 8' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 9' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_10() As Decimal
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 10' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_11() As Decimal
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 11' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_11Column) = value
            End Set
        End Property
        
    End Class
    
End Class
