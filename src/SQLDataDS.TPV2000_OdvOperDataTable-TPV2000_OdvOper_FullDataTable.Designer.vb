Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TPV2000_OdvOperDataTable
        Inherits Global.System.Data.TypedTableBase(Of TPV2000_OdvOperRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTPV2000_OdvOperRow( _
                    ByVal zakid As String,  _
                    ByVal klic_vp As Integer,  _
                    ByVal id_vp As String,  _
                    ByVal cislo_operace As Integer,  _
                    ByVal popis_operace As String,  _
                    ByVal klic_pracoviste As Integer,  _
                    ByVal cislo_pracoviste As String,  _
                    ByVal nazev_pracoviste As String,  _
                    ByVal hod_naklady As Decimal,  _
                    ByVal mnozstvi_dokoncene As Decimal,  _
                    ByVal cas_odvodu_hod As Double,  _
                    ByVal cena_oper As Decimal,  _
                    ByVal klic_pracovnika As Integer,  _
                    ByVal jmeno_pracovnika As String,  _
                    ByVal datum_tran As Date,  _
                    ByVal createdate As Date) As TPV2000_OdvOperRow
            Dim rowTPV2000_OdvOperRow As TPV2000_OdvOperRow = CType(Me.NewRow,TPV2000_OdvOperRow)
            Dim columnValuesArray() As Object = New Object() {zakid, klic_vp, id_vp, cislo_operace, popis_operace, klic_pracoviste, cislo_pracoviste, nazev_pracoviste, hod_naklady, mnozstvi_dokoncene, cas_odvodu_hod, cena_oper, klic_pracovnika, jmeno_pracovnika, datum_tran, createdate}
            rowTPV2000_OdvOperRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTPV2000_OdvOperRow)
            Return rowTPV2000_OdvOperRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TPV2000_OdvOperDataTable = CType(MyBase.Clone,TPV2000_OdvOperDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TPV2000_OdvOperDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnzakid = MyBase.Columns("zakid")
            Me.columnklic_vp = MyBase.Columns("klic_vp")
            Me.columnid_vp = MyBase.Columns("id_vp")
            Me.columncislo_operace = MyBase.Columns("cislo_operace")
            Me.columnpopis_operace = MyBase.Columns("popis_operace")
            Me.columnklic_pracoviste = MyBase.Columns("klic_pracoviste")
            Me.columncislo_pracoviste = MyBase.Columns("cislo_pracoviste")
            Me.columnnazev_pracoviste = MyBase.Columns("nazev_pracoviste")
            Me.columnhod_naklady = MyBase.Columns("hod_naklady")
            Me.columnmnozstvi_dokoncene = MyBase.Columns("mnozstvi_dokoncene")
            Me.columncas_odvodu_hod = MyBase.Columns("cas_odvodu_hod")
            Me.columncena_oper = MyBase.Columns("cena_oper")
            Me.columnklic_pracovnika = MyBase.Columns("klic_pracovnika")
            Me.columnjmeno_pracovnika = MyBase.Columns("jmeno_pracovnika")
            Me.columndatum_tran = MyBase.Columns("datum_tran")
            Me.columncreatedate = MyBase.Columns("createdate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnzakid = New Global.System.Data.DataColumn("zakid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzakid)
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
            Me.columnnazev_pracoviste = New Global.System.Data.DataColumn("nazev_pracoviste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazev_pracoviste)
            Me.columnhod_naklady = New Global.System.Data.DataColumn("hod_naklady", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhod_naklady)
            Me.columnmnozstvi_dokoncene = New Global.System.Data.DataColumn("mnozstvi_dokoncene", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnozstvi_dokoncene)
            Me.columncas_odvodu_hod = New Global.System.Data.DataColumn("cas_odvodu_hod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncas_odvodu_hod)
            Me.columncena_oper = New Global.System.Data.DataColumn("cena_oper", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncena_oper)
            Me.columnklic_pracovnika = New Global.System.Data.DataColumn("klic_pracovnika", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_pracovnika)
            Me.columnjmeno_pracovnika = New Global.System.Data.DataColumn("jmeno_pracovnika", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjmeno_pracovnika)
            Me.columndatum_tran = New Global.System.Data.DataColumn("datum_tran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatum_tran)
            Me.columncreatedate = New Global.System.Data.DataColumn("createdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreatedate)
            Me.columnzakid.AllowDBNull = false
            Me.columnzakid.MaxLength = 30
            Me.columnklic_vp.AllowDBNull = false
            Me.columnid_vp.AllowDBNull = false
            Me.columnid_vp.MaxLength = 30
            Me.columncislo_operace.AllowDBNull = false
            Me.columnpopis_operace.MaxLength = 50
            Me.columnklic_pracoviste.AllowDBNull = false
            Me.columncislo_pracoviste.AllowDBNull = false
            Me.columncislo_pracoviste.MaxLength = 10
            Me.columnnazev_pracoviste.AllowDBNull = false
            Me.columnnazev_pracoviste.MaxLength = 100
            Me.columnhod_naklady.AllowDBNull = false
            Me.columnmnozstvi_dokoncene.AllowDBNull = false
            Me.columncas_odvodu_hod.AllowDBNull = false
            Me.columncena_oper.AllowDBNull = false
            Me.columnklic_pracovnika.AllowDBNull = false
            Me.columnjmeno_pracovnika.AllowDBNull = false
            Me.columnjmeno_pracovnika.MaxLength = 100
            Me.columndatum_tran.AllowDBNull = false
            Me.columncreatedate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTPV2000_OdvOperRow() As TPV2000_OdvOperRow
            Return CType(Me.NewRow,TPV2000_OdvOperRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TPV2000_OdvOperRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TPV2000_OdvOperRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TPV2000_OdvOperRowChanged(Me, New TPV2000_OdvOperRowChangeEvent(CType(e.Row,TPV2000_OdvOperRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TPV2000_OdvOperRowChanging(Me, New TPV2000_OdvOperRowChangeEvent(CType(e.Row,TPV2000_OdvOperRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TPV2000_OdvOperRowDeleted(Me, New TPV2000_OdvOperRowChangeEvent(CType(e.Row,TPV2000_OdvOperRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TPV2000_OdvOperRowDeleting(Me, New TPV2000_OdvOperRowChangeEvent(CType(e.Row,TPV2000_OdvOperRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTPV2000_OdvOperRow(ByVal row As TPV2000_OdvOperRow)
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
            attribute2.FixedValue = "TPV2000_OdvOperDataTable"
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
    Partial Public Class TPV2000_OdvOper_FullDataTable
        Inherits Global.System.Data.TypedTableBase(Of TPV2000_OdvOper_FullRow)
        
        Private columnks_plan As Global.System.Data.DataColumn
        
        Private columnid_vp As Global.System.Data.DataColumn
        
        Private columnstav_vp As Global.System.Data.DataColumn
        
        Private columnklic_polozky As Global.System.Data.DataColumn
        
        Private columncislo_polozky As Global.System.Data.DataColumn
        
        Private columnklic_zakazky As Global.System.Data.DataColumn
        
        Private columnid_zakazky As Global.System.Data.DataColumn
        
        Private columnstav_zakazky As Global.System.Data.DataColumn
        
        Private columnobjednavka As Global.System.Data.DataColumn
        
        Private columnpopis_zakazky As Global.System.Data.DataColumn
        
        Private columnnazev_partnera As Global.System.Data.DataColumn
        
        Private columntermin_zakazky As Global.System.Data.DataColumn
        
        Private columnklic_vp As Global.System.Data.DataColumn
        
        Private columncislo_operace As Global.System.Data.DataColumn
        
        Private columnklic_pracoviste As Global.System.Data.DataColumn
        
        Private columncislo_pracoviste As Global.System.Data.DataColumn
        
        Private columnnazev_pracoviste As Global.System.Data.DataColumn
        
        Private columnmnozstvi_dokoncene As Global.System.Data.DataColumn
        
        Private columncas_odvodu_hod As Global.System.Data.DataColumn
        
        Private columncena_oper As Global.System.Data.DataColumn
        
        Private columnjmeno_pracovnika As Global.System.Data.DataColumn
        
        Private columnklic_pracovnika As Global.System.Data.DataColumn
        
        Private columndatum_tran As Global.System.Data.DataColumn
        
        Private columncreatedate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TPV2000_OdvOper_Full"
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
        Public ReadOnly Property ks_planColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnks_plan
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
        Public ReadOnly Property stav_vpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstav_vp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property klic_polozkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnklic_polozky
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cislo_polozkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncislo_polozky
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property klic_zakazkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnklic_zakazky
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_zakazkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_zakazky
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stav_zakazkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstav_zakazky
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property objednavkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobjednavka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property popis_zakazkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpopis_zakazky
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nazev_partneraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazev_partnera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property termin_zakazkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntermin_zakazky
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
        Public ReadOnly Property cislo_operaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncislo_operace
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
        Public ReadOnly Property nazev_pracovisteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazev_pracoviste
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
        Public ReadOnly Property cas_odvodu_hodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncas_odvodu_hod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cena_operColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncena_oper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jmeno_pracovnikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjmeno_pracovnika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property klic_pracovnikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnklic_pracovnika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property datum_tranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatum_tran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property createdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreatedate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TPV2000_OdvOper_FullRow
            Get
                Return CType(Me.Rows(index),TPV2000_OdvOper_FullRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_OdvOper_FullRowChanging As TPV2000_OdvOper_FullRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_OdvOper_FullRowChanged As TPV2000_OdvOper_FullRowChangeEventHandler
        
    End Class
    
End Class
