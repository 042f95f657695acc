Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TPV2000_VydMat_FullDataTable
        Inherits Global.System.Data.TypedTableBase(Of TPV2000_VydMat_FullRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTPV2000_VydMat_FullRow(ByVal row As TPV2000_VydMat_FullRow)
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
            attribute2.FixedValue = "TPV2000_VydMat_FullDataTable"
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
    Partial Public Class TPV2000_ZoznamOperDataTable
        Inherits Global.System.Data.TypedTableBase(Of TPV2000_ZoznamOperRow)
        
        Private columnzakid As Global.System.Data.DataColumn
        
        Private columnklic_vp_oper As Global.System.Data.DataColumn
        
        Private columnstav_vp_oper As Global.System.Data.DataColumn
        
        Private columnklic_vp As Global.System.Data.DataColumn
        
        Private columnid_vp As Global.System.Data.DataColumn
        
        Private columncislo_operace As Global.System.Data.DataColumn
        
        Private columnpopis_operace As Global.System.Data.DataColumn
        
        Private columnklic_pracoviste As Global.System.Data.DataColumn
        
        Private columncislo_pracoviste As Global.System.Data.DataColumn
        
        Private columnhod_naklady As Global.System.Data.DataColumn
        
        Private columnkooperace As Global.System.Data.DataColumn
        
        Private columncas_koop As Global.System.Data.DataColumn
        
        Private columncas_koop_mj As Global.System.Data.DataColumn
        
        Private columncas_oper_plan As Global.System.Data.DataColumn
        
        Private columncas_oper_skut As Global.System.Data.DataColumn
        
        Private columncas_oper_mj As Global.System.Data.DataColumn
        
        Private columncena_oper_plan As Global.System.Data.DataColumn
        
        Private columncena_oper_skut As Global.System.Data.DataColumn
        
        Private columnmnozstvi_plan As Global.System.Data.DataColumn
        
        Private columnmnozstvi_dokoncene As Global.System.Data.DataColumn
        
        Private columnplan_datum_startu As Global.System.Data.DataColumn
        
        Private columnplan_datum_konce As Global.System.Data.DataColumn
        
        Private columnskut_datum_startu As Global.System.Data.DataColumn
        
        Private columnskut_datum_konce As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TPV2000_ZoznamOper"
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
        Public ReadOnly Property zakidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzakid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property klic_vp_operColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnklic_vp_oper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stav_vp_operColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstav_vp_oper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property klic_vpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnklic_vp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_vpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_vp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cislo_operaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncislo_operace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property popis_operaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpopis_operace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property klic_pracovisteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnklic_pracoviste
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cislo_pracovisteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncislo_pracoviste
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hod_nakladyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhod_naklady
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kooperaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkooperace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cas_koopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncas_koop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cas_koop_mjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncas_koop_mj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cas_oper_planColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncas_oper_plan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cas_oper_skutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncas_oper_skut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cas_oper_mjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncas_oper_mj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cena_oper_planColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncena_oper_plan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cena_oper_skutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncena_oper_skut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mnozstvi_planColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnozstvi_plan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mnozstvi_dokonceneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnozstvi_dokoncene
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property plan_datum_startuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplan_datum_startu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property plan_datum_konceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplan_datum_konce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property skut_datum_startuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskut_datum_startu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property skut_datum_konceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskut_datum_konce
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TPV2000_ZoznamOperRow
            Get
                Return CType(Me.Rows(index),TPV2000_ZoznamOperRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_ZoznamOperRowChanging As TPV2000_ZoznamOperRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_ZoznamOperRowChanged As TPV2000_ZoznamOperRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_ZoznamOperRowDeleting As TPV2000_ZoznamOperRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_ZoznamOperRowDeleted As TPV2000_ZoznamOperRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTPV2000_ZoznamOperRow(ByVal row As TPV2000_ZoznamOperRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTPV2000_ZoznamOperRow( _
                    ByVal zakid As String,  _
                    ByVal klic_vp_oper As Integer,  _
                    ByVal stav_vp_oper As String,  _
                    ByVal klic_vp As Integer,  _
                    ByVal id_vp As String,  _
                    ByVal cislo_operace As Integer,  _
                    ByVal popis_operace As String,  _
                    ByVal klic_pracoviste As Integer,  _
                    ByVal cislo_pracoviste As String,  _
                    ByVal hod_naklady As Decimal,  _
                    ByVal kooperace As String,  _
                    ByVal cas_koop As Double,  _
                    ByVal cas_koop_mj As String,  _
                    ByVal cas_oper_plan As Double,  _
                    ByVal cas_oper_skut As Double,  _
                    ByVal cas_oper_mj As String,  _
                    ByVal cena_oper_plan As Decimal,  _
                    ByVal cena_oper_skut As Decimal,  _
                    ByVal mnozstvi_plan As Decimal,  _
                    ByVal mnozstvi_dokoncene As Decimal,  _
                    ByVal plan_datum_startu As Date,  _
                    ByVal plan_datum_konce As Date,  _
                    ByVal skut_datum_startu As Date,  _
                    ByVal skut_datum_konce As Date) As TPV2000_ZoznamOperRow
            Dim rowTPV2000_ZoznamOperRow As TPV2000_ZoznamOperRow = CType(Me.NewRow,TPV2000_ZoznamOperRow)
            Dim columnValuesArray() As Object = New Object() {zakid, klic_vp_oper, stav_vp_oper, klic_vp, id_vp, cislo_operace, popis_operace, klic_pracoviste, cislo_pracoviste, hod_naklady, kooperace, cas_koop, cas_koop_mj, cas_oper_plan, cas_oper_skut, cas_oper_mj, cena_oper_plan, cena_oper_skut, mnozstvi_plan, mnozstvi_dokoncene, plan_datum_startu, plan_datum_konce, skut_datum_startu, skut_datum_konce}
            rowTPV2000_ZoznamOperRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTPV2000_ZoznamOperRow)
            Return rowTPV2000_ZoznamOperRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TPV2000_ZoznamOperDataTable = CType(MyBase.Clone,TPV2000_ZoznamOperDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TPV2000_ZoznamOperDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnzakid = MyBase.Columns("zakid")
            Me.columnklic_vp_oper = MyBase.Columns("klic_vp_oper")
            Me.columnstav_vp_oper = MyBase.Columns("stav_vp_oper")
            Me.columnklic_vp = MyBase.Columns("klic_vp")
            Me.columnid_vp = MyBase.Columns("id_vp")
            Me.columncislo_operace = MyBase.Columns("cislo_operace")
            Me.columnpopis_operace = MyBase.Columns("popis_operace")
            Me.columnklic_pracoviste = MyBase.Columns("klic_pracoviste")
            Me.columncislo_pracoviste = MyBase.Columns("cislo_pracoviste")
            Me.columnhod_naklady = MyBase.Columns("hod_naklady")
            Me.columnkooperace = MyBase.Columns("kooperace")
            Me.columncas_koop = MyBase.Columns("cas_koop")
            Me.columncas_koop_mj = MyBase.Columns("cas_koop_mj")
            Me.columncas_oper_plan = MyBase.Columns("cas_oper_plan")
            Me.columncas_oper_skut = MyBase.Columns("cas_oper_skut")
            Me.columncas_oper_mj = MyBase.Columns("cas_oper_mj")
            Me.columncena_oper_plan = MyBase.Columns("cena_oper_plan")
            Me.columncena_oper_skut = MyBase.Columns("cena_oper_skut")
            Me.columnmnozstvi_plan = MyBase.Columns("mnozstvi_plan")
            Me.columnmnozstvi_dokoncene = MyBase.Columns("mnozstvi_dokoncene")
            Me.columnplan_datum_startu = MyBase.Columns("plan_datum_startu")
            Me.columnplan_datum_konce = MyBase.Columns("plan_datum_konce")
            Me.columnskut_datum_startu = MyBase.Columns("skut_datum_startu")
            Me.columnskut_datum_konce = MyBase.Columns("skut_datum_konce")
        End Sub
        
    End Class
    
End Class
