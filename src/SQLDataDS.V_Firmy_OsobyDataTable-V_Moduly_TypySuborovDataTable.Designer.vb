Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_Firmy_OsobyDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_Firmy_OsobyRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Firmy_OsobyRowChanging As V_Firmy_OsobyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Firmy_OsobyRowChanged As V_Firmy_OsobyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Firmy_OsobyRowDeleting As V_Firmy_OsobyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_Firmy_OsobyRowDeleted As V_Firmy_OsobyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_Firmy_OsobyRow(ByVal row As V_Firmy_OsobyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_Firmy_OsobyRow( _
                    ByVal KODosoby As Integer,  _
                    ByVal KODfirmy As Integer,  _
                    ByVal KodTitulPred As Integer,  _
                    ByVal KodTitulZa As Integer,  _
                    ByVal Priezvisko As String,  _
                    ByVal Meno As String,  _
                    ByVal PlneMeno As String,  _
                    ByVal PlneMenoMF As String,  _
                    ByVal Funkcia As String,  _
                    ByVal Poznamka As String,  _
                    ByVal KODosl As String,  _
                    ByVal Telefon As String,  _
                    ByVal Mobil As String,  _
                    ByVal Email As String,  _
                    ByVal Skype As String,  _
                    ByVal Vymazane As Boolean,  _
                    ByVal VymazaneDna As Date,  _
                    ByVal DatVyt As Date,  _
                    ByVal KodVyt As Integer,  _
                    ByVal KodVymazal As Integer,  _
                    ByVal VymazalMeno As String,  _
                    ByVal VymazalIni As String,  _
                    ByVal VytMeno As String,  _
                    ByVal VytIni As String,  _
                    ByVal NazovFirmy As String,  _
                    ByVal UlicaCislo As String,  _
                    ByVal Mesto As String,  _
                    ByVal Psc As String,  _
                    ByVal Ico As String,  _
                    ByVal IcDPH As String,  _
                    ByVal Stat As String,  _
                    ByVal KodStat As Integer,  _
                    ByVal TitulZaText As String,  _
                    ByVal TitulPredText As String) As V_Firmy_OsobyRow
            Dim rowV_Firmy_OsobyRow As V_Firmy_OsobyRow = CType(Me.NewRow,V_Firmy_OsobyRow)
            Dim columnValuesArray() As Object = New Object() {KODosoby, KODfirmy, KodTitulPred, KodTitulZa, Priezvisko, Meno, PlneMeno, PlneMenoMF, Funkcia, Poznamka, KODosl, Telefon, Mobil, Email, Skype, Vymazane, VymazaneDna, DatVyt, KodVyt, KodVymazal, VymazalMeno, VymazalIni, VytMeno, VytIni, NazovFirmy, UlicaCislo, Mesto, Psc, Ico, IcDPH, Stat, KodStat, TitulZaText, TitulPredText}
            rowV_Firmy_OsobyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_Firmy_OsobyRow)
            Return rowV_Firmy_OsobyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKODosoby(ByVal KODosoby As Integer) As V_Firmy_OsobyRow
            Return CType(Me.Rows.Find(New Object() {KODosoby}),V_Firmy_OsobyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_Firmy_OsobyDataTable = CType(MyBase.Clone,V_Firmy_OsobyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_Firmy_OsobyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKODosoby = MyBase.Columns("KODosoby")
            Me.columnKODfirmy = MyBase.Columns("KODfirmy")
            Me.columnKodTitulPred = MyBase.Columns("KodTitulPred")
            Me.columnKodTitulZa = MyBase.Columns("KodTitulZa")
            Me.columnPriezvisko = MyBase.Columns("Priezvisko")
            Me.columnMeno = MyBase.Columns("Meno")
            Me.columnPlneMeno = MyBase.Columns("PlneMeno")
            Me.columnPlneMenoMF = MyBase.Columns("PlneMenoMF")
            Me.columnFunkcia = MyBase.Columns("Funkcia")
            Me.columnPoznamka = MyBase.Columns("Poznamka")
            Me.columnKODosl = MyBase.Columns("KODosl")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnMobil = MyBase.Columns("Mobil")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnSkype = MyBase.Columns("Skype")
            Me.columnVymazane = MyBase.Columns("Vymazane")
            Me.columnVymazaneDna = MyBase.Columns("VymazaneDna")
            Me.columnDatVyt = MyBase.Columns("DatVyt")
            Me.columnKodVyt = MyBase.Columns("KodVyt")
            Me.columnKodVymazal = MyBase.Columns("KodVymazal")
            Me.columnVymazalMeno = MyBase.Columns("VymazalMeno")
            Me.columnVymazalIni = MyBase.Columns("VymazalIni")
            Me.columnVytMeno = MyBase.Columns("VytMeno")
            Me.columnVytIni = MyBase.Columns("VytIni")
            Me.columnNazovFirmy = MyBase.Columns("NazovFirmy")
            Me.columnUlicaCislo = MyBase.Columns("UlicaCislo")
            Me.columnMesto = MyBase.Columns("Mesto")
            Me.columnPsc = MyBase.Columns("Psc")
            Me.columnIco = MyBase.Columns("Ico")
            Me.columnIcDPH = MyBase.Columns("IcDPH")
            Me.columnStat = MyBase.Columns("Stat")
            Me.columnKodStat = MyBase.Columns("KodStat")
            Me.columnTitulZaText = MyBase.Columns("TitulZaText")
            Me.columnTitulPredText = MyBase.Columns("TitulPredText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKODosoby = New Global.System.Data.DataColumn("KODosoby", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKODosoby)
            Me.columnKODfirmy = New Global.System.Data.DataColumn("KODfirmy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKODfirmy)
            Me.columnKodTitulPred = New Global.System.Data.DataColumn("KodTitulPred", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodTitulPred)
            Me.columnKodTitulZa = New Global.System.Data.DataColumn("KodTitulZa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodTitulZa)
            Me.columnPriezvisko = New Global.System.Data.DataColumn("Priezvisko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriezvisko)
            Me.columnMeno = New Global.System.Data.DataColumn("Meno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeno)
            Me.columnPlneMeno = New Global.System.Data.DataColumn("PlneMeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlneMeno)
            Me.columnPlneMenoMF = New Global.System.Data.DataColumn("PlneMenoMF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlneMenoMF)
            Me.columnFunkcia = New Global.System.Data.DataColumn("Funkcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkcia)
            Me.columnPoznamka = New Global.System.Data.DataColumn("Poznamka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka)
            Me.columnKODosl = New Global.System.Data.DataColumn("KODosl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKODosl)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnMobil = New Global.System.Data.DataColumn("Mobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobil)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnSkype = New Global.System.Data.DataColumn("Skype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkype)
            Me.columnVymazane = New Global.System.Data.DataColumn("Vymazane", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVymazane)
            Me.columnVymazaneDna = New Global.System.Data.DataColumn("VymazaneDna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVymazaneDna)
            Me.columnDatVyt = New Global.System.Data.DataColumn("DatVyt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatVyt)
            Me.columnKodVyt = New Global.System.Data.DataColumn("KodVyt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodVyt)
            Me.columnKodVymazal = New Global.System.Data.DataColumn("KodVymazal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodVymazal)
            Me.columnVymazalMeno = New Global.System.Data.DataColumn("VymazalMeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVymazalMeno)
            Me.columnVymazalIni = New Global.System.Data.DataColumn("VymazalIni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVymazalIni)
            Me.columnVytMeno = New Global.System.Data.DataColumn("VytMeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVytMeno)
            Me.columnVytIni = New Global.System.Data.DataColumn("VytIni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVytIni)
            Me.columnNazovFirmy = New Global.System.Data.DataColumn("NazovFirmy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazovFirmy)
            Me.columnUlicaCislo = New Global.System.Data.DataColumn("UlicaCislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlicaCislo)
            Me.columnMesto = New Global.System.Data.DataColumn("Mesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesto)
            Me.columnPsc = New Global.System.Data.DataColumn("Psc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPsc)
            Me.columnIco = New Global.System.Data.DataColumn("Ico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIco)
            Me.columnIcDPH = New Global.System.Data.DataColumn("IcDPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcDPH)
            Me.columnStat = New Global.System.Data.DataColumn("Stat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStat)
            Me.columnKodStat = New Global.System.Data.DataColumn("KodStat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodStat)
            Me.columnTitulZaText = New Global.System.Data.DataColumn("TitulZaText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulZaText)
            Me.columnTitulPredText = New Global.System.Data.DataColumn("TitulPredText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulPredText)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKODosoby}, true))
            Me.columnKODosoby.AllowDBNull = false
            Me.columnKODosoby.Unique = true
            Me.columnPriezvisko.MaxLength = 50
            Me.columnMeno.MaxLength = 50
            Me.columnPlneMeno.ReadOnly = true
            Me.columnPlneMeno.MaxLength = 101
            Me.columnPlneMenoMF.ReadOnly = true
            Me.columnPlneMenoMF.MaxLength = 101
            Me.columnFunkcia.MaxLength = 50
            Me.columnPoznamka.MaxLength = 200
            Me.columnKODosl.MaxLength = 3
            Me.columnTelefon.MaxLength = 50
            Me.columnMobil.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnSkype.MaxLength = 100
            Me.columnVymazalMeno.MaxLength = 50
            Me.columnVymazalIni.MaxLength = 2
            Me.columnVytMeno.MaxLength = 50
            Me.columnVytIni.MaxLength = 2
            Me.columnNazovFirmy.MaxLength = 100
            Me.columnUlicaCislo.MaxLength = 200
            Me.columnMesto.MaxLength = 100
            Me.columnPsc.MaxLength = 10
            Me.columnIco.MaxLength = 50
            Me.columnIcDPH.MaxLength = 50
            Me.columnStat.MaxLength = 150
            Me.columnTitulZaText.MaxLength = 50
            Me.columnTitulPredText.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_Firmy_OsobyRow() As V_Firmy_OsobyRow
            Return CType(Me.NewRow,V_Firmy_OsobyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_Firmy_OsobyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_Firmy_OsobyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_Firmy_OsobyRowChangedEvent) Is Nothing) Then
                RaiseEvent V_Firmy_OsobyRowChanged(Me, New V_Firmy_OsobyRowChangeEvent(CType(e.Row,V_Firmy_OsobyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_Firmy_OsobyRowChangingEvent) Is Nothing) Then
                RaiseEvent V_Firmy_OsobyRowChanging(Me, New V_Firmy_OsobyRowChangeEvent(CType(e.Row,V_Firmy_OsobyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_Firmy_OsobyRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_Firmy_OsobyRowDeleted(Me, New V_Firmy_OsobyRowChangeEvent(CType(e.Row,V_Firmy_OsobyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_Firmy_OsobyRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_Firmy_OsobyRowDeleting(Me, New V_Firmy_OsobyRowChangeEvent(CType(e.Row,V_Firmy_OsobyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_Firmy_OsobyRow(ByVal row As V_Firmy_OsobyRow)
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
            attribute2.FixedValue = "V_Firmy_OsobyDataTable"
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
    Partial Public Class V_Moduly_TypySuborovDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_Moduly_TypySuborovRow)
        
        Private columnModul As Global.System.Data.DataColumn
        
        Private columnKodModul As Global.System.Data.DataColumn
        
        Private columnTypSub As Global.System.Data.DataColumn
        
        Private columnTypSubSkratka As Global.System.Data.DataColumn
        
        Private columnKodTypSub As Global.System.Data.DataColumn
        
        Private columnPredv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_Moduly_TypySuborov"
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
        Public ReadOnly Property ModulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodModulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodModul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypSub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypSubSkratkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypSubSkratka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodTypSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodTypSub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PredvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredv
            End Get
        End Property
        
    End Class
    
End Class
