Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TPV2000_OdvOper_FullDataTable
        Inherits Global.System.Data.TypedTableBase(Of TPV2000_OdvOper_FullRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_OdvOper_FullRowDeleting As TPV2000_OdvOper_FullRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_OdvOper_FullRowDeleted As TPV2000_OdvOper_FullRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTPV2000_OdvOper_FullRow(ByVal row As TPV2000_OdvOper_FullRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTPV2000_OdvOper_FullRow(ByVal ks_plan As Decimal, ByVal id_vp As String, ByVal stav_vp As String, ByVal klic_polozky As Integer, ByVal cislo_polozky As String, ByVal klic_zakazky As Integer, ByVal id_zakazky As String, ByVal stav_zakazky As String, ByVal objednavka As String, ByVal popis_zakazky As String, ByVal nazev_partnera As String, ByVal termin_zakazky As Date, ByVal klic_vp As Integer, ByVal cislo_operace As Integer, ByVal klic_pracoviste As Integer, ByVal cislo_pracoviste As String, ByVal nazev_pracoviste As String, ByVal mnozstvi_dokoncene As Decimal, ByVal cas_odvodu_hod As Double, ByVal cena_oper As Decimal, ByVal jmeno_pracovnika As String, ByVal klic_pracovnika As Integer, ByVal datum_tran As Date, ByVal createdate As Date) As TPV2000_OdvOper_FullRow
            Dim rowTPV2000_OdvOper_FullRow As TPV2000_OdvOper_FullRow = CType(Me.NewRow,TPV2000_OdvOper_FullRow)
            Dim columnValuesArray() As Object = New Object() {ks_plan, id_vp, stav_vp, klic_polozky, cislo_polozky, klic_zakazky, id_zakazky, stav_zakazky, objednavka, popis_zakazky, nazev_partnera, termin_zakazky, klic_vp, cislo_operace, klic_pracoviste, cislo_pracoviste, nazev_pracoviste, mnozstvi_dokoncene, cas_odvodu_hod, cena_oper, jmeno_pracovnika, klic_pracovnika, datum_tran, createdate}
            rowTPV2000_OdvOper_FullRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTPV2000_OdvOper_FullRow)
            Return rowTPV2000_OdvOper_FullRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TPV2000_OdvOper_FullDataTable = CType(MyBase.Clone,TPV2000_OdvOper_FullDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TPV2000_OdvOper_FullDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnks_plan = MyBase.Columns("ks_plan")
            Me.columnid_vp = MyBase.Columns("id_vp")
            Me.columnstav_vp = MyBase.Columns("stav_vp")
            Me.columnklic_polozky = MyBase.Columns("klic_polozky")
            Me.columncislo_polozky = MyBase.Columns("cislo_polozky")
            Me.columnklic_zakazky = MyBase.Columns("klic_zakazky")
            Me.columnid_zakazky = MyBase.Columns("id_zakazky")
            Me.columnstav_zakazky = MyBase.Columns("stav_zakazky")
            Me.columnobjednavka = MyBase.Columns("objednavka")
            Me.columnpopis_zakazky = MyBase.Columns("popis_zakazky")
            Me.columnnazev_partnera = MyBase.Columns("nazev_partnera")
            Me.columntermin_zakazky = MyBase.Columns("termin_zakazky")
            Me.columnklic_vp = MyBase.Columns("klic_vp")
            Me.columncislo_operace = MyBase.Columns("cislo_operace")
            Me.columnklic_pracoviste = MyBase.Columns("klic_pracoviste")
            Me.columncislo_pracoviste = MyBase.Columns("cislo_pracoviste")
            Me.columnnazev_pracoviste = MyBase.Columns("nazev_pracoviste")
            Me.columnmnozstvi_dokoncene = MyBase.Columns("mnozstvi_dokoncene")
            Me.columncas_odvodu_hod = MyBase.Columns("cas_odvodu_hod")
            Me.columncena_oper = MyBase.Columns("cena_oper")
            Me.columnjmeno_pracovnika = MyBase.Columns("jmeno_pracovnika")
            Me.columnklic_pracovnika = MyBase.Columns("klic_pracovnika")
            Me.columndatum_tran = MyBase.Columns("datum_tran")
            Me.columncreatedate = MyBase.Columns("createdate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnks_plan = New Global.System.Data.DataColumn("ks_plan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnks_plan)
            Me.columnid_vp = New Global.System.Data.DataColumn("id_vp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_vp)
            Me.columnstav_vp = New Global.System.Data.DataColumn("stav_vp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstav_vp)
            Me.columnklic_polozky = New Global.System.Data.DataColumn("klic_polozky", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_polozky)
            Me.columncislo_polozky = New Global.System.Data.DataColumn("cislo_polozky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncislo_polozky)
            Me.columnklic_zakazky = New Global.System.Data.DataColumn("klic_zakazky", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_zakazky)
            Me.columnid_zakazky = New Global.System.Data.DataColumn("id_zakazky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_zakazky)
            Me.columnstav_zakazky = New Global.System.Data.DataColumn("stav_zakazky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstav_zakazky)
            Me.columnobjednavka = New Global.System.Data.DataColumn("objednavka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobjednavka)
            Me.columnpopis_zakazky = New Global.System.Data.DataColumn("popis_zakazky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpopis_zakazky)
            Me.columnnazev_partnera = New Global.System.Data.DataColumn("nazev_partnera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazev_partnera)
            Me.columntermin_zakazky = New Global.System.Data.DataColumn("termin_zakazky", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntermin_zakazky)
            Me.columnklic_vp = New Global.System.Data.DataColumn("klic_vp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_vp)
            Me.columncislo_operace = New Global.System.Data.DataColumn("cislo_operace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncislo_operace)
            Me.columnklic_pracoviste = New Global.System.Data.DataColumn("klic_pracoviste", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_pracoviste)
            Me.columncislo_pracoviste = New Global.System.Data.DataColumn("cislo_pracoviste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncislo_pracoviste)
            Me.columnnazev_pracoviste = New Global.System.Data.DataColumn("nazev_pracoviste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazev_pracoviste)
            Me.columnmnozstvi_dokoncene = New Global.System.Data.DataColumn("mnozstvi_dokoncene", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnozstvi_dokoncene)
            Me.columncas_odvodu_hod = New Global.System.Data.DataColumn("cas_odvodu_hod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncas_odvodu_hod)
            Me.columncena_oper = New Global.System.Data.DataColumn("cena_oper", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncena_oper)
            Me.columnjmeno_pracovnika = New Global.System.Data.DataColumn("jmeno_pracovnika", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjmeno_pracovnika)
            Me.columnklic_pracovnika = New Global.System.Data.DataColumn("klic_pracovnika", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklic_pracovnika)
            Me.columndatum_tran = New Global.System.Data.DataColumn("datum_tran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatum_tran)
            Me.columncreatedate = New Global.System.Data.DataColumn("createdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreatedate)
            Me.columnid_vp.MaxLength = 30
            Me.columnstav_vp.MaxLength = 1
            Me.columncislo_polozky.MaxLength = 100
            Me.columnklic_zakazky.AllowDBNull = false
            Me.columnid_zakazky.AllowDBNull = false
            Me.columnid_zakazky.MaxLength = 30
            Me.columnstav_zakazky.AllowDBNull = false
            Me.columnstav_zakazky.MaxLength = 1
            Me.columnobjednavka.AllowDBNull = false
            Me.columnobjednavka.MaxLength = 64
            Me.columnpopis_zakazky.MaxLength = 1024
            Me.columnnazev_partnera.ReadOnly = true
            Me.columnnazev_partnera.MaxLength = 4000
            Me.columncislo_pracoviste.MaxLength = 10
            Me.columnnazev_pracoviste.MaxLength = 100
            Me.columnjmeno_pracovnika.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTPV2000_OdvOper_FullRow() As TPV2000_OdvOper_FullRow
            Return CType(Me.NewRow,TPV2000_OdvOper_FullRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TPV2000_OdvOper_FullRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TPV2000_OdvOper_FullRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TPV2000_OdvOper_FullRowChangedEvent) Is Nothing) Then
                RaiseEvent TPV2000_OdvOper_FullRowChanged(Me, New TPV2000_OdvOper_FullRowChangeEvent(CType(e.Row,TPV2000_OdvOper_FullRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TPV2000_OdvOper_FullRowChangingEvent) Is Nothing) Then
                RaiseEvent TPV2000_OdvOper_FullRowChanging(Me, New TPV2000_OdvOper_FullRowChangeEvent(CType(e.Row,TPV2000_OdvOper_FullRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TPV2000_OdvOper_FullRowDeletedEvent) Is Nothing) Then
                RaiseEvent TPV2000_OdvOper_FullRowDeleted(Me, New TPV2000_OdvOper_FullRowChangeEvent(CType(e.Row,TPV2000_OdvOper_FullRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TPV2000_OdvOper_FullRowDeletingEvent) Is Nothing) Then
                RaiseEvent TPV2000_OdvOper_FullRowDeleting(Me, New TPV2000_OdvOper_FullRowChangeEvent(CType(e.Row,TPV2000_OdvOper_FullRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTPV2000_OdvOper_FullRow(ByVal row As TPV2000_OdvOper_FullRow)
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
            attribute2.FixedValue = "TPV2000_OdvOper_FullDataTable"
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
    Partial Public Class TPV2000_StavzZakDataTable
        Inherits Global.System.Data.TypedTableBase(Of TPV2000_StavzZakRow)
        
        Private columnstav_vp As Global.System.Data.DataColumn
        
        Private columnnazev_stav_vp As Global.System.Data.DataColumn
        
        Private columnpopis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TPV2000_StavzZak"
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
        Public ReadOnly Property stav_vpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstav_vp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nazev_stav_vpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazev_stav_vp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property popisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpopis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TPV2000_StavzZakRow
            Get
                Return CType(Me.Rows(index),TPV2000_StavzZakRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_StavzZakRowChanging As TPV2000_StavzZakRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_StavzZakRowChanged As TPV2000_StavzZakRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_StavzZakRowDeleting As TPV2000_StavzZakRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TPV2000_StavzZakRowDeleted As TPV2000_StavzZakRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTPV2000_StavzZakRow(ByVal row As TPV2000_StavzZakRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTPV2000_StavzZakRow(ByVal stav_vp As String, ByVal nazev_stav_vp As String, ByVal popis As String) As TPV2000_StavzZakRow
            Dim rowTPV2000_StavzZakRow As TPV2000_StavzZakRow = CType(Me.NewRow,TPV2000_StavzZakRow)
            Dim columnValuesArray() As Object = New Object() {stav_vp, nazev_stav_vp, popis}
            rowTPV2000_StavzZakRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTPV2000_StavzZakRow)
            Return rowTPV2000_StavzZakRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBystav_vp(ByVal stav_vp As String) As TPV2000_StavzZakRow
            Return CType(Me.Rows.Find(New Object() {stav_vp}),TPV2000_StavzZakRow)
        End Function
        
    End Class
    
End Class
