Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_TPV2000_OdvOper_FullDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_TPV2000_OdvOper_FullRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKod = New Global.System.Data.DataColumn("Kod", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKod)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKod}, true))
            Me.columnKod.AutoIncrement = true
            Me.columnKod.AutoIncrementSeed = -1
            Me.columnKod.AutoIncrementStep = -1
            Me.columnKod.AllowDBNull = false
            Me.columnKod.ReadOnly = true
            Me.columnKod.Unique = true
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
            Me.columnnazev_partnera.MaxLength = 4000
            Me.columncislo_pracoviste.MaxLength = 10
            Me.columnnazev_pracoviste.MaxLength = 30
            Me.columnjmeno_pracovnika.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_TPV2000_OdvOper_FullRow() As T_TPV2000_OdvOper_FullRow
            Return CType(Me.NewRow,T_TPV2000_OdvOper_FullRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_TPV2000_OdvOper_FullRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_TPV2000_OdvOper_FullRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_TPV2000_OdvOper_FullRowChanged(Me, New T_TPV2000_OdvOper_FullRowChangeEvent(CType(e.Row,T_TPV2000_OdvOper_FullRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_TPV2000_OdvOper_FullRowChanging(Me, New T_TPV2000_OdvOper_FullRowChangeEvent(CType(e.Row,T_TPV2000_OdvOper_FullRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_TPV2000_OdvOper_FullRowDeleted(Me, New T_TPV2000_OdvOper_FullRowChangeEvent(CType(e.Row,T_TPV2000_OdvOper_FullRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_TPV2000_OdvOper_FullRowDeleting(Me, New T_TPV2000_OdvOper_FullRowChangeEvent(CType(e.Row,T_TPV2000_OdvOper_FullRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_TPV2000_OdvOper_FullRow(ByVal row As T_TPV2000_OdvOper_FullRow)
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
            attribute2.FixedValue = "T_TPV2000_OdvOper_FullDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_TPV2000_VydMat_FullDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_TPV2000_VydMat_FullRow)
        
        Private columnKod As Global.System.Data.DataColumn
        
        Private columnks_plan As Global.System.Data.DataColumn
        
        Private columnid_vp As Global.System.Data.DataColumn
        
        Private columnstav_vp As Global.System.Data.DataColumn
        
        Private columnklic_polozky As Global.System.Data.DataColumn
        
        Private columncislo_polozky As Global.System.Data.DataColumn
        
        Private columnmnozstvi As Global.System.Data.DataColumn
        
        Private columnzkratka_mj As Global.System.Data.DataColumn
        
        Private columncena_mj As Global.System.Data.DataColumn
        
        Private columncena As Global.System.Data.DataColumn
        
        Private columnklic_zakazky As Global.System.Data.DataColumn
        
        Private columnid_zakazky As Global.System.Data.DataColumn
        
        Private columnstav_zakazky As Global.System.Data.DataColumn
        
        Private columnobjednavka As Global.System.Data.DataColumn
        
        Private columnpopis_zakazky As Global.System.Data.DataColumn
        
        Private columnnazev_partnera As Global.System.Data.DataColumn
        
        Private columntermin_zakazky As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_TPV2000_VydMat_Full"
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
        Public ReadOnly Property mnozstviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnozstvi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property zkratka_mjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzkratka_mj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cena_mjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncena_mj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncena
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_TPV2000_VydMat_FullRow
            Get
                Return CType(Me.Rows(index),T_TPV2000_VydMat_FullRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_TPV2000_VydMat_FullRowChanging As T_TPV2000_VydMat_FullRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_TPV2000_VydMat_FullRowChanged As T_TPV2000_VydMat_FullRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_TPV2000_VydMat_FullRowDeleting As T_TPV2000_VydMat_FullRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_TPV2000_VydMat_FullRowDeleted As T_TPV2000_VydMat_FullRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_TPV2000_VydMat_FullRow(ByVal row As T_TPV2000_VydMat_FullRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_TPV2000_VydMat_FullRow( _
                    ByVal ks_plan As Decimal,  _
                    ByVal id_vp As String,  _
                    ByVal stav_vp As String,  _
                    ByVal klic_polozky As Integer,  _
                    ByVal cislo_polozky As String,  _
                    ByVal mnozstvi As Decimal,  _
                    ByVal zkratka_mj As String,  _
                    ByVal cena_mj As Decimal,  _
                    ByVal cena As Decimal,  _
                    ByVal klic_zakazky As Integer,  _
                    ByVal id_zakazky As String,  _
                    ByVal stav_zakazky As String,  _
                    ByVal objednavka As String,  _
                    ByVal popis_zakazky As String,  _
                    ByVal nazev_partnera As String,  _
                    ByVal termin_zakazky As Date) As T_TPV2000_VydMat_FullRow
            Dim rowT_TPV2000_VydMat_FullRow As T_TPV2000_VydMat_FullRow = CType(Me.NewRow,T_TPV2000_VydMat_FullRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ks_plan, id_vp, stav_vp, klic_polozky, cislo_polozky, mnozstvi, zkratka_mj, cena_mj, cena, klic_zakazky, id_zakazky, stav_zakazky, objednavka, popis_zakazky, nazev_partnera, termin_zakazky}
            rowT_TPV2000_VydMat_FullRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_TPV2000_VydMat_FullRow)
            Return rowT_TPV2000_VydMat_FullRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKod(ByVal Kod As Long) As T_TPV2000_VydMat_FullRow
            Return CType(Me.Rows.Find(New Object() {Kod}),T_TPV2000_VydMat_FullRow)
        End Function
        
    End Class
    
End Class
