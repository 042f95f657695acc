' Defines the typed SQLDataDS DataSet members for two tables: deletion hooks, row removal and XML
' schema support for V_UctDennik, and the V_Uzivatelia table with its column accessors, row add
' and find helpers, and cloning. The typed column fields of V_Uzivatelia are bound by name in
' InitVars. The deserialization constructor and Clone both call InitVars, so the column properties
' point at the table's own columns. Rows are added either as prepared rows or from a positional
' value list whose order must match the columns, and they are found by the KodUziv key.
' GetTypedTableSchema builds the schema type that XML serialization uses, and it adds the DataSet
' schema to the caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_UctDennikDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_UctDennikRow)
        
        ''' <summary>
        ''' Raises the typed V_UctDennikRowDeleted event after the base DataTable has handled the
        ''' deletion. The row in the arguments is cast to V_UctDennikRow, so it must be a row of
        ''' this typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so the ordinary RowDeleted event fires before the typed
            ' one.
            MyBase.OnRowDeleted(e)
            ' V_UctDennikRowDeletedEvent is the event's hidden backing delegate and is Nothing
            ' when no handler is attached. In that case, no event arguments are built.
            If (Not (Me.V_UctDennikRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_UctDennikRowDeleted(Me, New V_UctDennikRowChangeEvent(CType(e.Row,V_UctDennikRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the Deleting phase, which fires before the deletion takes effect, with
        ''' the typed event raised after the base notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' As with the Deleted hook, the typed arguments are only built when a handler is
            ' subscribed.
            If (Not (Me.V_UctDennikRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_UctDennikRowDeleting(Me, New V_UctDennikRowChangeEvent(CType(e.Row,V_UctDennikRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and then accepts that change, so the row leaves the
        ''' collection instead of staying with a Deleted state. A later adapter update will
        ''' therefore not see it as a deletion. Removing still passes through the Deleting and
        ''' Deleted hooks above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_UctDennikRow(ByVal row As V_UctDennikRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for XmlSerializer. The content is any XML Schema elements
        ''' followed by one diffgram element, and fixed attributes name the DataSet namespace and
        ''' the table type. As a side effect, it adds the DataSet's own schema to xs, unless xs
        ''' already holds a byte-identical schema under the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh SQLDataDS is created only to read its Namespace and its serializable schema.
            ' It holds no rows.
            Dim ds As SQLDataDS = New SQLDataDS()
            ' First wildcard: zero or more elements from the XML Schema namespace, validated
            ' laxly, which admits an optional inline schema.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one element from the diffgram namespace, since MinOccurs is
            ' 1 and MaxOccurs keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value is read from a new SQLDataDS, so it follows whatever namespace the
            ' DataSet gives itself.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "V_UctDennikDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace can be duplicates. If xs has none, the
            ' comparison is skipped and dsSchema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the serialized DataSet schema once. Each candidate is written into
                    ' s2 and compared against it.
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) yields every schema in the set with that target
                    ' namespace, and they are tried in turn until one matches.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream serve every candidate without leftover
                        ' bytes from a longer previous schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths mean different text, so the byte loop only runs when
                        ' the sizes match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance in step while their bytes agree, and AndAlso
                            ' stops before reading past the end of s1. Example: two 500-byte
                            ' schemas that differ at byte 200 leave s1.Position at 201, so the
                            ' candidate is rejected. If all 500 bytes match, Position equals
                            ' Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in xs, so returning here keeps
                                ' the set free of a duplicate.
                                Return type
                            End If
                        End If 
                        
                    Loop
                Finally
                    ' The Finally closes both streams on every exit path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs held no byte-identical schema under this namespace, so dsSchema is
            ' added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class V_UzivateliaDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_UzivateliaRow)
        
        ''' <summary>
        ''' Builds an empty table. The name is set first, then InitClass runs between BeginInit and
        ''' EndInit, which bracket the table's initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_Uzivatelia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a typed shell from an existing table's settings and copies no columns or rows.
        ''' The table must belong to a DataSet, because table.DataSet is dereferenced.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from that DataSet's
        ''' values, so matching values stay inherited from whatever DataSet owns this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, e.g. "sk-SK" against "en-US", rather than by
            ' object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix and MinimumCapacity are copied
            ' unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used during deserialization: the base constructor restores the table from info. InitVars
        ''' then binds the typed column fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns a field cached by InitVars. It yields Nothing if the name
        ''' looked up there is absent from Columns, so renaming a column means updating InitVars
        ''' too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodUzivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodUziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktiv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InicialyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicialy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FunkciaSKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunkciaSK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FunkciaEnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunkciaEn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VytColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVyt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatVytColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatVyt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristProgram
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HesloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeslo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristVyrobaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristVyroba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristTrzbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristTrzby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristObjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristObj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristUctDennikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristUctDennik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristVyrobaTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristVyrobaText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristVyrobaSkratkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristVyrobaSkratka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristTrzbyTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristTrzbyText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristTrzbySkratkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristTrzbySkratka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristObjTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristObjText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristObjSkratkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristObjSkratka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristUctDennikTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristUctDennikText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PristUctDennikSkratkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristUctDennikSkratka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoImport
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers. It reports Rows.Count, which includes rows marked Deleted whose
        ''' deletion has not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to the typed row. An index outside 0 to Count - 1 throws from the
        ''' Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_UzivateliaRow
            Get
                Return CType(Me.Rows(index),V_UzivateliaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_UzivateliaRowChanging As V_UzivateliaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_UzivateliaRowChanged As V_UzivateliaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_UzivateliaRowDeleting As V_UzivateliaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_UzivateliaRowDeleted As V_UzivateliaRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by this table's NewRow. Rows.Add rejects a row that already belongs
        ''' to a table, and a duplicate key value raises a constraint error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_UzivateliaRow(ByVal row As V_UzivateliaRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The Integer, Boolean and Date parameters
        ''' cannot carry DBNull. A row that needs those fields empty can instead be built with
        ''' NewRow and added through the single-row overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_UzivateliaRow( _
                    ByVal KodUziv As Integer,  _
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
                    ByVal PristVyroba As Integer,  _
                    ByVal PristTrzby As Integer,  _
                    ByVal PristObj As Integer,  _
                    ByVal PristUctDennik As Integer,  _
                    ByVal PristVyrobaText As String,  _
                    ByVal PristVyrobaSkratka As String,  _
                    ByVal PristTrzbyText As String,  _
                    ByVal PristTrzbySkratka As String,  _
                    ByVal PristObjText As String,  _
                    ByVal PristObjSkratka As String,  _
                    ByVal PristUctDennikText As String,  _
                    ByVal PristUctDennikSkratka As String,  _
                    ByVal AutoImport As Boolean) As V_UzivateliaRow
            Dim rowV_UzivateliaRow As V_UzivateliaRow = CType(Me.NewRow,V_UzivateliaRow)
            ' Values are assigned by position, so this order must match the column order: KodUziv
            ' fills index 0, Aktiv index 1, and AutoImport index 27, the last of 28.
            Dim columnValuesArray() As Object = New Object() {KodUziv, Aktiv, Login, Meno, Inicialy, Tel, Mobil, Email, FunkciaSK, FunkciaEn, Vyt, DatVyt, PristProgram, Admin, Heslo, PristVyroba, PristTrzby, PristObj, PristUctDennik, PristVyrobaText, PristVyrobaSkratka, PristTrzbyText, PristTrzbySkratka, PristObjText, PristObjSkratka, PristUctDennikText, PristUctDennikSkratka, AutoImport}
            rowV_UzivateliaRow.ItemArray = columnValuesArray
            ' Constraint checks such as key uniqueness happen here, when the detached row joins
            ' the table.
            Me.Rows.Add(rowV_UzivateliaRow)
            Return rowV_UzivateliaRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its key. Rows.Find needs a primary key made of the KodUziv column
        ''' alone and throws MissingPrimaryKeyException if none is set. It returns Nothing when no
        ''' row matches, so callers must check the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKodUziv(ByVal KodUziv As Integer) As V_UzivateliaRow
            Return CType(Me.Rows.Find(New Object() {KodUziv}),V_UzivateliaRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no rows into a new instance obtained from
        ''' CreateInstance. InitVars then points the clone's typed fields at its own columns rather
        ''' than at this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_UzivateliaDataTable = CType(MyBase.Clone,V_UzivateliaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a new table of the same type, as in Clone,
        ''' so the result can be cast back to V_UzivateliaDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_UzivateliaDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each typed field by looking its column up by name. A missing name leaves that
        ''' field Nothing rather than failing. It must run again whenever the Columns collection is
        ''' rebuilt, as after deserialization and cloning.
        ''' </summary>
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
            Me.columnPristVyrobaText = MyBase.Columns("PristVyrobaText")
            Me.columnPristVyrobaSkratka = MyBase.Columns("PristVyrobaSkratka")
            Me.columnPristTrzbyText = MyBase.Columns("PristTrzbyText")
            Me.columnPristTrzbySkratka = MyBase.Columns("PristTrzbySkratka")
            Me.columnPristObjText = MyBase.Columns("PristObjText")
            Me.columnPristObjSkratka = MyBase.Columns("PristObjSkratka")
            Me.columnPristUctDennikText = MyBase.Columns("PristUctDennikText")
            Me.columnPristUctDennikSkratka = MyBase.Columns("PristUctDennikSkratka")
            Me.columnAutoImport = MyBase.Columns("AutoImport")
        End Sub
        
    End Class
    
End Class
