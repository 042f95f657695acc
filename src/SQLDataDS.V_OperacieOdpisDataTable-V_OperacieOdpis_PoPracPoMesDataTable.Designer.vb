Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_OperacieOdpisDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_OperacieOdpisRow)
        
        Private columnKODOdpisOper As Global.System.Data.DataColumn
        
        Private columnPrikaz As Global.System.Data.DataColumn
        
        Private columnIp As Global.System.Data.DataColumn
        
        Private columnCo As Global.System.Data.DataColumn
        
        Private columnPr As Global.System.Data.DataColumn
        
        Private columnPrac As Global.System.Data.DataColumn
        
        Private columnTts As Global.System.Data.DataColumn
        
        Private columnCas As Global.System.Data.DataColumn
        
        Private columnKss As Global.System.Data.DataColumn
        
        Private columnKdy As Global.System.Data.DataColumn
        
        Private columnKon As Global.System.Data.DataColumn
        
        Private columnMzda As Global.System.Data.DataColumn
        
        Private columnPor As Global.System.Data.DataColumn
        
        Private columnCislo As Global.System.Data.DataColumn
        
        Private columnOper_Naz As Global.System.Data.DataColumn
        
        Private columnOper_Ukon As Global.System.Data.DataColumn
        
        Private columnOper_Pozn As Global.System.Data.DataColumn
        
        Private columnOper_CasN As Global.System.Data.DataColumn
        
        Private columnOper_MzdyN As Global.System.Data.DataColumn
        
        Private columnOper_CasS As Global.System.Data.DataColumn
        
        Private columnOper_MzdyS As Global.System.Data.DataColumn
        
        Private columnPost_Naz As Global.System.Data.DataColumn
        
        Private columnOper_pr As Global.System.Data.DataColumn
        
        Private columnKdyMesiac As Global.System.Data.DataColumn
        
        Private columnKdyRok As Global.System.Data.DataColumn
        
        Private columnKdyMesiacRok As Global.System.Data.DataColumn
        
        Private columnProgram As Global.System.Data.DataColumn
        
        Private columnKodPrac As Global.System.Data.DataColumn
        
        Private columnKodPrac_TPV2000 As Global.System.Data.DataColumn
        
        Private columnPracoviska_nazov As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_OperacieOdpisRowChanging As V_OperacieOdpisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_OperacieOdpisRowChanged As V_OperacieOdpisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_OperacieOdpisRowDeleting As V_OperacieOdpisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_OperacieOdpisRowDeleted As V_OperacieOdpisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_OperacieOdpisRow(ByVal row As V_OperacieOdpisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_OperacieOdpisRow( _
                    ByVal KODOdpisOper As Integer,  _
                    ByVal Prikaz As String,  _
                    ByVal Ip As String,  _
                    ByVal Co As Integer,  _
                    ByVal Pr As Boolean,  _
                    ByVal Prac As String,  _
                    ByVal Tts As Decimal,  _
                    ByVal Cas As Decimal,  _
                    ByVal Kss As Decimal,  _
                    ByVal Kdy As Date,  _
                    ByVal Kon As String,  _
                    ByVal Mzda As Decimal,  _
                    ByVal Por As Decimal,  _
                    ByVal Cislo As String,  _
                    ByVal Oper_Naz As String,  _
                    ByVal Oper_Ukon As String,  _
                    ByVal Oper_Pozn As String,  _
                    ByVal Oper_CasN As Decimal,  _
                    ByVal Oper_MzdyN As Decimal,  _
                    ByVal Oper_CasS As Decimal,  _
                    ByVal Oper_MzdyS As Decimal,  _
                    ByVal Post_Naz As String,  _
                    ByVal Oper_pr As String,  _
                    ByVal KdyMesiac As Integer,  _
                    ByVal KdyRok As Integer,  _
                    ByVal KdyMesiacRok As String,  _
                    ByVal Program As Integer,  _
                    ByVal KodPrac As Integer,  _
                    ByVal KodPrac_TPV2000 As Integer,  _
                    ByVal Pracoviska_nazov As String) As V_OperacieOdpisRow
            Dim rowV_OperacieOdpisRow As V_OperacieOdpisRow = CType(Me.NewRow,V_OperacieOdpisRow)
            Dim columnValuesArray() As Object = New Object() {KODOdpisOper, Prikaz, Ip, Co, Pr, Prac, Tts, Cas, Kss, Kdy, Kon, Mzda, Por, Cislo, Oper_Naz, Oper_Ukon, Oper_Pozn, Oper_CasN, Oper_MzdyN, Oper_CasS, Oper_MzdyS, Post_Naz, Oper_pr, KdyMesiac, KdyRok, KdyMesiacRok, Program, KodPrac, KodPrac_TPV2000, Pracoviska_nazov}
            rowV_OperacieOdpisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_OperacieOdpisRow)
            Return rowV_OperacieOdpisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKODOdpisOper(ByVal KODOdpisOper As Integer) As V_OperacieOdpisRow
            Return CType(Me.Rows.Find(New Object() {KODOdpisOper}),V_OperacieOdpisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_OperacieOdpisDataTable = CType(MyBase.Clone,V_OperacieOdpisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_OperacieOdpisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKODOdpisOper = MyBase.Columns("KODOdpisOper")
            Me.columnPrikaz = MyBase.Columns("Prikaz")
            Me.columnIp = MyBase.Columns("Ip")
            Me.columnCo = MyBase.Columns("Co")
            Me.columnPr = MyBase.Columns("Pr")
            Me.columnPrac = MyBase.Columns("Prac")
            Me.columnTts = MyBase.Columns("Tts")
            Me.columnCas = MyBase.Columns("Cas")
            Me.columnKss = MyBase.Columns("Kss")
            Me.columnKdy = MyBase.Columns("Kdy")
            Me.columnKon = MyBase.Columns("Kon")
            Me.columnMzda = MyBase.Columns("Mzda")
            Me.columnPor = MyBase.Columns("Por")
            Me.columnCislo = MyBase.Columns("Cislo")
            Me.columnOper_Naz = MyBase.Columns("Oper_Naz")
            Me.columnOper_Ukon = MyBase.Columns("Oper_Ukon")
            Me.columnOper_Pozn = MyBase.Columns("Oper_Pozn")
            Me.columnOper_CasN = MyBase.Columns("Oper_CasN")
            Me.columnOper_MzdyN = MyBase.Columns("Oper_MzdyN")
            Me.columnOper_CasS = MyBase.Columns("Oper_CasS")
            Me.columnOper_MzdyS = MyBase.Columns("Oper_MzdyS")
            Me.columnPost_Naz = MyBase.Columns("Post_Naz")
            Me.columnOper_pr = MyBase.Columns("Oper_pr")
            Me.columnKdyMesiac = MyBase.Columns("KdyMesiac")
            Me.columnKdyRok = MyBase.Columns("KdyRok")
            Me.columnKdyMesiacRok = MyBase.Columns("KdyMesiacRok")
            Me.columnProgram = MyBase.Columns("Program")
            Me.columnKodPrac = MyBase.Columns("KodPrac")
            Me.columnKodPrac_TPV2000 = MyBase.Columns("KodPrac_TPV2000")
            Me.columnPracoviska_nazov = MyBase.Columns("Pracoviska_nazov")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKODOdpisOper = New Global.System.Data.DataColumn("KODOdpisOper", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKODOdpisOper)
            Me.columnPrikaz = New Global.System.Data.DataColumn("Prikaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrikaz)
            Me.columnIp = New Global.System.Data.DataColumn("Ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIp)
            Me.columnCo = New Global.System.Data.DataColumn("Co", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCo)
            Me.columnPr = New Global.System.Data.DataColumn("Pr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPr)
            Me.columnPrac = New Global.System.Data.DataColumn("Prac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrac)
            Me.columnTts = New Global.System.Data.DataColumn("Tts", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTts)
            Me.columnCas = New Global.System.Data.DataColumn("Cas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCas)
            Me.columnKss = New Global.System.Data.DataColumn("Kss", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKss)
            Me.columnKdy = New Global.System.Data.DataColumn("Kdy", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdy)
            Me.columnKon = New Global.System.Data.DataColumn("Kon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKon)
            Me.columnMzda = New Global.System.Data.DataColumn("Mzda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMzda)
            Me.columnPor = New Global.System.Data.DataColumn("Por", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor)
            Me.columnCislo = New Global.System.Data.DataColumn("Cislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCislo)
            Me.columnOper_Naz = New Global.System.Data.DataColumn("Oper_Naz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOper_Naz)
            Me.columnOper_Ukon = New Global.System.Data.DataColumn("Oper_Ukon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOper_Ukon)
            Me.columnOper_Pozn = New Global.System.Data.DataColumn("Oper_Pozn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOper_Pozn)
            Me.columnOper_CasN = New Global.System.Data.DataColumn("Oper_CasN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOper_CasN)
            Me.columnOper_MzdyN = New Global.System.Data.DataColumn("Oper_MzdyN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOper_MzdyN)
            Me.columnOper_CasS = New Global.System.Data.DataColumn("Oper_CasS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOper_CasS)
            Me.columnOper_MzdyS = New Global.System.Data.DataColumn("Oper_MzdyS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOper_MzdyS)
            Me.columnPost_Naz = New Global.System.Data.DataColumn("Post_Naz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost_Naz)
            Me.columnOper_pr = New Global.System.Data.DataColumn("Oper_pr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOper_pr)
            Me.columnKdyMesiac = New Global.System.Data.DataColumn("KdyMesiac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdyMesiac)
            Me.columnKdyRok = New Global.System.Data.DataColumn("KdyRok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdyRok)
            Me.columnKdyMesiacRok = New Global.System.Data.DataColumn("KdyMesiacRok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdyMesiacRok)
            Me.columnProgram = New Global.System.Data.DataColumn("Program", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgram)
            Me.columnKodPrac = New Global.System.Data.DataColumn("KodPrac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodPrac)
            Me.columnKodPrac_TPV2000 = New Global.System.Data.DataColumn("KodPrac_TPV2000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodPrac_TPV2000)
            Me.columnPracoviska_nazov = New Global.System.Data.DataColumn("Pracoviska_nazov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracoviska_nazov)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKODOdpisOper}, true))
            Me.columnKODOdpisOper.AllowDBNull = false
            Me.columnKODOdpisOper.Unique = true
            Me.columnPrikaz.MaxLength = 50
            Me.columnIp.MaxLength = 50
            Me.columnPrac.MaxLength = 50
            Me.columnKon.MaxLength = 50
            Me.columnCislo.MaxLength = 50
            Me.columnOper_Naz.MaxLength = 150
            Me.columnOper_Ukon.MaxLength = 50
            Me.columnOper_Pozn.MaxLength = 2147483647
            Me.columnPost_Naz.MaxLength = 50
            Me.columnOper_pr.MaxLength = 50
            Me.columnKdyMesiac.ReadOnly = true
            Me.columnKdyRok.ReadOnly = true
            Me.columnKdyMesiacRok.ReadOnly = true
            Me.columnKdyMesiacRok.MaxLength = 7
            Me.columnKodPrac.ReadOnly = true
            Me.columnPracoviska_nazov.ReadOnly = true
            Me.columnPracoviska_nazov.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_OperacieOdpisRow() As V_OperacieOdpisRow
            Return CType(Me.NewRow,V_OperacieOdpisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_OperacieOdpisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_OperacieOdpisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_OperacieOdpisRowChanged(Me, New V_OperacieOdpisRowChangeEvent(CType(e.Row,V_OperacieOdpisRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_OperacieOdpisRowChanging(Me, New V_OperacieOdpisRowChangeEvent(CType(e.Row,V_OperacieOdpisRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_OperacieOdpisRowDeleted(Me, New V_OperacieOdpisRowChangeEvent(CType(e.Row,V_OperacieOdpisRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_OperacieOdpisRowDeleting(Me, New V_OperacieOdpisRowChangeEvent(CType(e.Row,V_OperacieOdpisRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_OperacieOdpisRow(ByVal row As V_OperacieOdpisRow)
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
            attribute2.FixedValue = "V_OperacieOdpisDataTable"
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
    Partial Public Class V_OperacieOdpis_PoPracPoMesDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_OperacieOdpis_PoPracPoMesRow)
        
        Private columnSumaSkutHod As Global.System.Data.DataColumn
        
        Private columnKdyRok As Global.System.Data.DataColumn
        
        Private columnKdyMesiac As Global.System.Data.DataColumn
        
        Private columnKodPrac As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_OperacieOdpis_PoPracPoMes"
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
        Public ReadOnly Property SumaSkutHodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumaSkutHod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KdyRokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdyRok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KdyMesiacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdyMesiac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodPracColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodPrac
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_OperacieOdpis_PoPracPoMesRow
            Get
                Return CType(Me.Rows(index),V_OperacieOdpis_PoPracPoMesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_OperacieOdpis_PoPracPoMesRowChanging As V_OperacieOdpis_PoPracPoMesRowChangeEventHandler
        
    End Class
    
End Class
