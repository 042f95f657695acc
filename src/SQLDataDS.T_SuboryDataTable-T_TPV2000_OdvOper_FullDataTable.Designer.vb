Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_SuboryDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_SuboryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_SuboryRowChangedEvent) Is Nothing) Then
                RaiseEvent T_SuboryRowChanged(Me, New T_SuboryRowChangeEvent(CType(e.Row,T_SuboryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_SuboryRowChangingEvent) Is Nothing) Then
                RaiseEvent T_SuboryRowChanging(Me, New T_SuboryRowChangeEvent(CType(e.Row,T_SuboryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_SuboryRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_SuboryRowDeleted(Me, New T_SuboryRowChangeEvent(CType(e.Row,T_SuboryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_SuboryRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_SuboryRowDeleting(Me, New T_SuboryRowChangeEvent(CType(e.Row,T_SuboryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_SuboryRow(ByVal row As T_SuboryRow)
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
            attribute2.FixedValue = "T_SuboryDataTable"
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
    Partial Public Class T_TPV2000_OdvOper_FullDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_TPV2000_OdvOper_FullRow)
        
        Private columnKod As Global.System.Data.DataColumn
        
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
            Me.TableName = "T_TPV2000_OdvOper_Full"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_TPV2000_OdvOper_FullRow
            Get
                Return CType(Me.Rows(index),T_TPV2000_OdvOper_FullRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_TPV2000_OdvOper_FullRowChanging As T_TPV2000_OdvOper_FullRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_TPV2000_OdvOper_FullRowChanged As T_TPV2000_OdvOper_FullRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_TPV2000_OdvOper_FullRowDeleting As T_TPV2000_OdvOper_FullRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_TPV2000_OdvOper_FullRowDeleted As T_TPV2000_OdvOper_FullRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_TPV2000_OdvOper_FullRow(ByVal row As T_TPV2000_OdvOper_FullRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_TPV2000_OdvOper_FullRow( _
                    ByVal ks_plan As Decimal,  _
                    ByVal id_vp As String,  _
                    ByVal stav_vp As String,  _
                    ByVal klic_polozky As Integer,  _
                    ByVal cislo_polozky As String,  _
                    ByVal klic_zakazky As Integer,  _
                    ByVal id_zakazky As String,  _
                    ByVal stav_zakazky As String,  _
                    ByVal objednavka As String,  _
                    ByVal popis_zakazky As String,  _
                    ByVal nazev_partnera As String,  _
                    ByVal termin_zakazky As Date,  _
                    ByVal klic_vp As Integer,  _
                    ByVal cislo_operace As Integer,  _
                    ByVal klic_pracoviste As Integer,  _
                    ByVal cislo_pracoviste As String,  _
                    ByVal nazev_pracoviste As String,  _
                    ByVal mnozstvi_dokoncene As Decimal,  _
                    ByVal cas_odvodu_hod As Double,  _
                    ByVal cena_oper As Decimal,  _
                    ByVal jmeno_pracovnika As String,  _
                    ByVal klic_pracovnika As Integer,  _
                    ByVal datum_tran As Date,  _
                    ByVal createdate As Date) As T_TPV2000_OdvOper_FullRow
            Dim rowT_TPV2000_OdvOper_FullRow As T_TPV2000_OdvOper_FullRow = CType(Me.NewRow,T_TPV2000_OdvOper_FullRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ks_plan, id_vp, stav_vp, klic_polozky, cislo_polozky, klic_zakazky, id_zakazky, stav_zakazky, objednavka, popis_zakazky, nazev_partnera, termin_zakazky, klic_vp, cislo_operace, klic_pracoviste, cislo_pracoviste, nazev_pracoviste, mnozstvi_dokoncene, cas_odvodu_hod, cena_oper, jmeno_pracovnika, klic_pracovnika, datum_tran, createdate}
            rowT_TPV2000_OdvOper_FullRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_TPV2000_OdvOper_FullRow)
            Return rowT_TPV2000_OdvOper_FullRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKod(ByVal Kod As Long) As T_TPV2000_OdvOper_FullRow
            Return CType(Me.Rows.Find(New Object() {Kod}),T_TPV2000_OdvOper_FullRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_TPV2000_OdvOper_FullDataTable = CType(MyBase.Clone,T_TPV2000_OdvOper_FullDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_TPV2000_OdvOper_FullDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKod = MyBase.Columns("Kod")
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
        
    End Class
    
End Class
