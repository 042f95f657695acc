Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TPV2000_ZoznamOperDataTable
        Inherits Global.System.Data.TypedTableBase(Of TPV2000_ZoznamOperRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnzakid = New Global.System.Data.DataColumn("zakid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzakid)
            Me.columnklic_vp_oper = New Global.System.Data.DataColumn("klic_vp_oper", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_vp_oper)
            Me.columnstav_vp_oper = New Global.System.Data.DataColumn("stav_vp_oper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstav_vp_oper)
            Me.columnklic_vp = New Global.System.Data.DataColumn("klic_vp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_vp)
            Me.columnid_vp = New Global.System.Data.DataColumn("id_vp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_vp)
            Me.columncislo_operace = New Global.System.Data.DataColumn("cislo_operace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncislo_operace)
            Me.columnpopis_operace = New Global.System.Data.DataColumn("popis_operace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpopis_operace)
            Me.columnklic_pracoviste = New Global.System.Data.DataColumn("klic_pracoviste", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_pracoviste)
            Me.columncislo_pracoviste = New Global.System.Data.DataColumn("cislo_pracoviste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncislo_pracoviste)
            Me.columnhod_naklady = New Global.System.Data.DataColumn("hod_naklady", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhod_naklady)
            Me.columnkooperace = New Global.System.Data.DataColumn("kooperace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkooperace)
            Me.columncas_koop = New Global.System.Data.DataColumn("cas_koop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncas_koop)
            Me.columncas_koop_mj = New Global.System.Data.DataColumn("cas_koop_mj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncas_koop_mj)
            Me.columncas_oper_plan = New Global.System.Data.DataColumn("cas_oper_plan", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncas_oper_plan)
            Me.columncas_oper_skut = New Global.System.Data.DataColumn("cas_oper_skut", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncas_oper_skut)
            Me.columncas_oper_mj = New Global.System.Data.DataColumn("cas_oper_mj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncas_oper_mj)
            Me.columncena_oper_plan = New Global.System.Data.DataColumn("cena_oper_plan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncena_oper_plan)
            Me.columncena_oper_skut = New Global.System.Data.DataColumn("cena_oper_skut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncena_oper_skut)
            Me.columnmnozstvi_plan = New Global.System.Data.DataColumn("mnozstvi_plan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnozstvi_plan)
            Me.columnmnozstvi_dokoncene = New Global.System.Data.DataColumn("mnozstvi_dokoncene", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnozstvi_dokoncene)
            Me.columnplan_datum_startu = New Global.System.Data.DataColumn("plan_datum_startu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplan_datum_startu)
            Me.columnplan_datum_konce = New Global.System.Data.DataColumn("plan_datum_konce", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplan_datum_konce)
            Me.columnskut_datum_startu = New Global.System.Data.DataColumn("skut_datum_startu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskut_datum_startu)
            Me.columnskut_datum_konce = New Global.System.Data.DataColumn("skut_datum_konce", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskut_datum_konce)
            Me.columnzakid.AllowDBNull = false
            Me.columnzakid.MaxLength = 30
            Me.columnklic_vp_oper.AllowDBNull = false
            Me.columnstav_vp_oper.AllowDBNull = false
            Me.columnstav_vp_oper.MaxLength = 1
            Me.columnklic_vp.AllowDBNull = false
            Me.columnid_vp.AllowDBNull = false
            Me.columnid_vp.MaxLength = 30
            Me.columncislo_operace.AllowDBNull = false
            Me.columnpopis_operace.MaxLength = 50
            Me.columnklic_pracoviste.AllowDBNull = false
            Me.columncislo_pracoviste.AllowDBNull = false
            Me.columncislo_pracoviste.MaxLength = 10
            Me.columnhod_naklady.AllowDBNull = false
            Me.columnkooperace.AllowDBNull = false
            Me.columnkooperace.MaxLength = 1
            Me.columncas_koop.AllowDBNull = false
            Me.columncas_koop_mj.AllowDBNull = false
            Me.columncas_koop_mj.MaxLength = 1
            Me.columncas_oper_plan.AllowDBNull = false
            Me.columncas_oper_skut.AllowDBNull = false
            Me.columncas_oper_mj.AllowDBNull = false
            Me.columncas_oper_mj.MaxLength = 1
            Me.columncena_oper_plan.AllowDBNull = false
            Me.columncena_oper_skut.AllowDBNull = false
            Me.columnmnozstvi_plan.AllowDBNull = false
            Me.columnmnozstvi_dokoncene.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTPV2000_ZoznamOperRow() As TPV2000_ZoznamOperRow
            Return CType(Me.NewRow,TPV2000_ZoznamOperRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TPV2000_ZoznamOperRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TPV2000_ZoznamOperRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TPV2000_ZoznamOperRowChanged(Me, New TPV2000_ZoznamOperRowChangeEvent(CType(e.Row,TPV2000_ZoznamOperRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TPV2000_ZoznamOperRowChanging(Me, New TPV2000_ZoznamOperRowChangeEvent(CType(e.Row,TPV2000_ZoznamOperRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TPV2000_ZoznamOperRowDeleted(Me, New TPV2000_ZoznamOperRowChangeEvent(CType(e.Row,TPV2000_ZoznamOperRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TPV2000_ZoznamOperRowDeleting(Me, New TPV2000_ZoznamOperRowChangeEvent(CType(e.Row,TPV2000_ZoznamOperRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTPV2000_ZoznamOperRow(ByVal row As TPV2000_ZoznamOperRow)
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
            attribute2.FixedValue = "TPV2000_ZoznamOperDataTable"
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
    Partial Public Class TPV2000_ZoznamPracoviskDataTable
        Inherits Global.System.Data.TypedTableBase(Of TPV2000_ZoznamPracoviskRow)
        
        Private columnklic_pracoviste As Global.System.Data.DataColumn
        
        Private columncislo_pracoviste As Global.System.Data.DataColumn
        
        Private columnnazev_pracoviste As Global.System.Data.DataColumn
        
        Private columnhod_naklady As Global.System.Data.DataColumn
        
        Private columndruh_mzdy As Global.System.Data.DataColumn
        
        Private columnMinut_Na_Den As Global.System.Data.DataColumn
        
        Private columnzakaz_pouz_prac As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TPV2000_ZoznamPracovisk"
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
        Public ReadOnly Property nazev_pracovisteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazev_pracoviste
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
        Public ReadOnly Property druh_mzdyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndruh_mzdy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Minut_Na_DenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinut_Na_Den
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property zakaz_pouz_pracColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzakaz_pouz_prac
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TPV2000_ZoznamPracoviskRow
            Get
                Return CType(Me.Rows(index),TPV2000_ZoznamPracoviskRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_ZoznamPracoviskRowChanging As TPV2000_ZoznamPracoviskRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_ZoznamPracoviskRowChanged As TPV2000_ZoznamPracoviskRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_ZoznamPracoviskRowDeleting As TPV2000_ZoznamPracoviskRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_ZoznamPracoviskRowDeleted As TPV2000_ZoznamPracoviskRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTPV2000_ZoznamPracoviskRow(ByVal row As TPV2000_ZoznamPracoviskRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTPV2000_ZoznamPracoviskRow(ByVal klic_pracoviste As Integer, ByVal cislo_pracoviste As String, ByVal nazev_pracoviste As String, ByVal hod_naklady As Decimal, ByVal druh_mzdy As String, ByVal Minut_Na_Den As Integer, ByVal zakaz_pouz_prac As Boolean) As TPV2000_ZoznamPracoviskRow
            Dim rowTPV2000_ZoznamPracoviskRow As TPV2000_ZoznamPracoviskRow = CType(Me.NewRow,TPV2000_ZoznamPracoviskRow)
            Dim columnValuesArray() As Object = New Object() {klic_pracoviste, cislo_pracoviste, nazev_pracoviste, hod_naklady, druh_mzdy, Minut_Na_Den, zakaz_pouz_prac}
            rowTPV2000_ZoznamPracoviskRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTPV2000_ZoznamPracoviskRow)
            Return rowTPV2000_ZoznamPracoviskRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByklic_pracoviste(ByVal klic_pracoviste As Integer) As TPV2000_ZoznamPracoviskRow
            Return CType(Me.Rows.Find(New Object() {klic_pracoviste}),TPV2000_ZoznamPracoviskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TPV2000_ZoznamPracoviskDataTable = CType(MyBase.Clone,TPV2000_ZoznamPracoviskDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TPV2000_ZoznamPracoviskDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnklic_pracoviste = MyBase.Columns("klic_pracoviste")
            Me.columncislo_pracoviste = MyBase.Columns("cislo_pracoviste")
            Me.columnnazev_pracoviste = MyBase.Columns("nazev_pracoviste")
            Me.columnhod_naklady = MyBase.Columns("hod_naklady")
            Me.columndruh_mzdy = MyBase.Columns("druh_mzdy")
            Me.columnMinut_Na_Den = MyBase.Columns("Minut_Na_Den")
            Me.columnzakaz_pouz_prac = MyBase.Columns("zakaz_pouz_prac")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnklic_pracoviste = New Global.System.Data.DataColumn("klic_pracoviste", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_pracoviste)
            Me.columncislo_pracoviste = New Global.System.Data.DataColumn("cislo_pracoviste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncislo_pracoviste)
            Me.columnnazev_pracoviste = New Global.System.Data.DataColumn("nazev_pracoviste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazev_pracoviste)
            Me.columnhod_naklady = New Global.System.Data.DataColumn("hod_naklady", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhod_naklady)
            Me.columndruh_mzdy = New Global.System.Data.DataColumn("druh_mzdy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndruh_mzdy)
            Me.columnMinut_Na_Den = New Global.System.Data.DataColumn("Minut_Na_Den", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinut_Na_Den)
            Me.columnzakaz_pouz_prac = New Global.System.Data.DataColumn("zakaz_pouz_prac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzakaz_pouz_prac)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnklic_pracoviste}, true))
            Me.columnklic_pracoviste.AllowDBNull = false
            Me.columnklic_pracoviste.Unique = true
            Me.columncislo_pracoviste.AllowDBNull = false
            Me.columncislo_pracoviste.MaxLength = 10
            Me.columnnazev_pracoviste.AllowDBNull = false
            Me.columnnazev_pracoviste.MaxLength = 100
            Me.columnhod_naklady.AllowDBNull = false
            Me.columndruh_mzdy.AllowDBNull = false
            Me.columndruh_mzdy.MaxLength = 1
            Me.columnzakaz_pouz_prac.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
