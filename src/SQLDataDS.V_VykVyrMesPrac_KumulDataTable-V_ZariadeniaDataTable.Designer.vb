Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_VykVyrMesPrac_KumulDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_VykVyrMesPrac_KumulRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_VykVyrMesPrac_KumulRowChanged(Me, New V_VykVyrMesPrac_KumulRowChangeEvent(CType(e.Row,V_VykVyrMesPrac_KumulRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_VykVyrMesPrac_KumulRowChanging(Me, New V_VykVyrMesPrac_KumulRowChangeEvent(CType(e.Row,V_VykVyrMesPrac_KumulRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_VykVyrMesPrac_KumulRowDeleted(Me, New V_VykVyrMesPrac_KumulRowChangeEvent(CType(e.Row,V_VykVyrMesPrac_KumulRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_VykVyrMesPrac_KumulRowDeleting(Me, New V_VykVyrMesPrac_KumulRowChangeEvent(CType(e.Row,V_VykVyrMesPrac_KumulRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_VykVyrMesPrac_KumulRow(ByVal row As V_VykVyrMesPrac_KumulRow)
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
            attribute2.FixedValue = "V_VykVyrMesPrac_KumulDataTable"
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
    Partial Public Class V_ZariadeniaDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZariadeniaRow)
        
        Private columnkodZariadenia As Global.System.Data.DataColumn
        
        Private columntypZariadenia As Global.System.Data.DataColumn
        
        Private columnserioveCislo As Global.System.Data.DataColumn
        
        Private columndatumOsadenia As Global.System.Data.DataColumn
        
        Private columndatumZaniku As Global.System.Data.DataColumn
        
        Private columnkodKategoriaZariadenia As Global.System.Data.DataColumn
        
        Private columnkodStavZariadenia As Global.System.Data.DataColumn
        
        Private columnpohonTypNazov As Global.System.Data.DataColumn
        
        Private columnpohonSerioveCislo As Global.System.Data.DataColumn
        
        Private columnprevodovkaTypNazov As Global.System.Data.DataColumn
        
        Private columnkodZakaznik As Global.System.Data.DataColumn
        
        Private columnprevodovkaSerioveCislo As Global.System.Data.DataColumn
        
        Private columnmiestoZariadenia As Global.System.Data.DataColumn
        
        Private columnkodVyt As Global.System.Data.DataColumn
        
        Private columndatVyt As Global.System.Data.DataColumn
        
        Private columnkategoriaZariadeniaSkratka As Global.System.Data.DataColumn
        
        Private columnkategoriaZariadenia As Global.System.Data.DataColumn
        
        Private columnstavZariadeniaSkratka As Global.System.Data.DataColumn
        
        Private columnstavZariadenia As Global.System.Data.DataColumn
        
        Private columnvytMeno As Global.System.Data.DataColumn
        
        Private columnpoznamka As Global.System.Data.DataColumn
        
        Private columnNazovFirmy As Global.System.Data.DataColumn
        
        Private columnMesto As Global.System.Data.DataColumn
        
        Private columnUlicaCislo As Global.System.Data.DataColumn
        
        Private columnStat As Global.System.Data.DataColumn
        
        Private columnKodStat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_Zariadenia"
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
        Public ReadOnly Property kodZariadeniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkodZariadenia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property typZariadeniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntypZariadenia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property serioveCisloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserioveCislo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property datumOsadeniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatumOsadenia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property datumZanikuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatumZaniku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kodKategoriaZariadeniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkodKategoriaZariadenia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kodStavZariadeniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkodStavZariadenia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pohonTypNazovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpohonTypNazov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pohonSerioveCisloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpohonSerioveCislo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prevodovkaTypNazovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprevodovkaTypNazov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kodZakaznikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkodZakaznik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prevodovkaSerioveCisloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprevodovkaSerioveCislo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property miestoZariadeniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmiestoZariadenia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kodVytColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkodVyt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property datVytColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatVyt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kategoriaZariadeniaSkratkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkategoriaZariadeniaSkratka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kategoriaZariadeniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkategoriaZariadenia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stavZariadeniaSkratkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstavZariadeniaSkratka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stavZariadeniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstavZariadenia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vytMenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvytMeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property poznamkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpoznamka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NazovFirmyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazovFirmy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UlicaCisloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlicaCislo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodStat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_ZariadeniaRow
            Get
                Return CType(Me.Rows(index),V_ZariadeniaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZariadeniaRowChanging As V_ZariadeniaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZariadeniaRowChanged As V_ZariadeniaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZariadeniaRowDeleting As V_ZariadeniaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZariadeniaRowDeleted As V_ZariadeniaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_ZariadeniaRow(ByVal row As V_ZariadeniaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ZariadeniaRow(ByVal kodZariadenia As Long, ByVal typZariadenia As String, ByVal serioveCislo As String, ByVal datumOsadenia As Date, ByVal datumZaniku As Date, ByVal kodKategoriaZariadenia As Integer, ByVal kodStavZariadenia As Integer, ByVal pohonTypNazov As String, ByVal pohonSerioveCislo As String, ByVal prevodovkaTypNazov As String, ByVal kodZakaznik As Integer, ByVal prevodovkaSerioveCislo As String, ByVal miestoZariadenia As String, ByVal kodVyt As Integer, ByVal datVyt As Date, ByVal kategoriaZariadeniaSkratka As String, ByVal kategoriaZariadenia As String, ByVal stavZariadeniaSkratka As String, ByVal stavZariadenia As String, ByVal vytMeno As String, ByVal poznamka As String, ByVal NazovFirmy As String, ByVal Mesto As String, ByVal UlicaCislo As String, ByVal Stat As String, ByVal KodStat As Integer) As V_ZariadeniaRow
            Dim rowV_ZariadeniaRow As V_ZariadeniaRow = CType(Me.NewRow,V_ZariadeniaRow)
            Dim columnValuesArray() As Object = New Object() {kodZariadenia, typZariadenia, serioveCislo, datumOsadenia, datumZaniku, kodKategoriaZariadenia, kodStavZariadenia, pohonTypNazov, pohonSerioveCislo, prevodovkaTypNazov, kodZakaznik, prevodovkaSerioveCislo, miestoZariadenia, kodVyt, datVyt, kategoriaZariadeniaSkratka, kategoriaZariadenia, stavZariadeniaSkratka, stavZariadenia, vytMeno, poznamka, NazovFirmy, Mesto, UlicaCislo, Stat, KodStat}
            rowV_ZariadeniaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ZariadeniaRow)
            Return rowV_ZariadeniaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBykodZariadenia(ByVal kodZariadenia As Long) As V_ZariadeniaRow
            Return CType(Me.Rows.Find(New Object() {kodZariadenia}),V_ZariadeniaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ZariadeniaDataTable = CType(MyBase.Clone,V_ZariadeniaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ZariadeniaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkodZariadenia = MyBase.Columns("kodZariadenia")
            Me.columntypZariadenia = MyBase.Columns("typZariadenia")
            Me.columnserioveCislo = MyBase.Columns("serioveCislo")
            Me.columndatumOsadenia = MyBase.Columns("datumOsadenia")
            Me.columndatumZaniku = MyBase.Columns("datumZaniku")
            Me.columnkodKategoriaZariadenia = MyBase.Columns("kodKategoriaZariadenia")
            Me.columnkodStavZariadenia = MyBase.Columns("kodStavZariadenia")
            Me.columnpohonTypNazov = MyBase.Columns("pohonTypNazov")
            Me.columnpohonSerioveCislo = MyBase.Columns("pohonSerioveCislo")
            Me.columnprevodovkaTypNazov = MyBase.Columns("prevodovkaTypNazov")
            Me.columnkodZakaznik = MyBase.Columns("kodZakaznik")
            Me.columnprevodovkaSerioveCislo = MyBase.Columns("prevodovkaSerioveCislo")
            Me.columnmiestoZariadenia = MyBase.Columns("miestoZariadenia")
            Me.columnkodVyt = MyBase.Columns("kodVyt")
            Me.columndatVyt = MyBase.Columns("datVyt")
            Me.columnkategoriaZariadeniaSkratka = MyBase.Columns("kategoriaZariadeniaSkratka")
            Me.columnkategoriaZariadenia = MyBase.Columns("kategoriaZariadenia")
            Me.columnstavZariadeniaSkratka = MyBase.Columns("stavZariadeniaSkratka")
            Me.columnstavZariadenia = MyBase.Columns("stavZariadenia")
            Me.columnvytMeno = MyBase.Columns("vytMeno")
            Me.columnpoznamka = MyBase.Columns("poznamka")
            Me.columnNazovFirmy = MyBase.Columns("NazovFirmy")
            Me.columnMesto = MyBase.Columns("Mesto")
            Me.columnUlicaCislo = MyBase.Columns("UlicaCislo")
            Me.columnStat = MyBase.Columns("Stat")
            Me.columnKodStat = MyBase.Columns("KodStat")
        End Sub
        
    End Class
    
End Class
