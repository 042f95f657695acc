Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_FaDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_FaRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_FaRow
            Get
                Return CType(Me.Rows(index),T_FaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_FaRowChanging As T_FaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_FaRowChanged As T_FaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_FaRowDeleting As T_FaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_FaRowDeleted As T_FaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_FaRow(ByVal row As T_FaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_FaRow( _
                    ByVal ID As Long,  _
                    ByVal CisloZak As String,  _
                    ByVal Cislo As String,  _
                    ByVal VarSym As String,  _
                    ByVal Stext As String,  _
                    ByVal Datum As Date,  _
                    ByVal DatUcP As Date,  _
                    ByVal DatSplat As Date,  _
                    ByVal DatStorn As Date,  _
                    ByVal DatLikv As Date,  _
                    ByVal DatZdPln As Date,  _
                    ByVal Kc0 As Decimal,  _
                    ByVal Kc1 As Decimal,  _
                    ByVal KcDPH1 As Decimal,  _
                    ByVal Kc2 As Decimal,  _
                    ByVal KcDPH2 As Decimal,  _
                    ByVal Kc3 As Decimal,  _
                    ByVal KcDPH3 As Decimal,  _
                    ByVal KcZaloha As Decimal,  _
                    ByVal KcCelkem As Decimal,  _
                    ByVal KcLikv As Decimal,  _
                    ByVal CisloObj As String,  _
                    ByVal RefAD As Integer,  _
                    ByVal RefADDod As Integer,  _
                    ByVal Firma As String,  _
                    ByVal DatCreate As Date,  _
                    ByVal DatSave As Date,  _
                    ByVal Pozn As String,  _
                    ByVal parentT_Cis_SpolocnostiRowByFK_T_Fa_T_Cis_Zavody As T_Cis_SpolocnostiRow,  _
                    ByVal parentT_Cis_AgendyRowByFK_T_Fa_T_Cis_Agendy As T_Cis_AgendyRow,  _
                    ByVal SpoluBezDPH As Decimal,  _
                    ByVal SpoluDph As Decimal,  _
                    ByVal SpoluSDph As Decimal,  _
                    ByVal VylucitZFa As Boolean) As T_FaRow
            Dim rowT_FaRow As T_FaRow = CType(Me.NewRow,T_FaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ID, CisloZak, Cislo, VarSym, Stext, Datum, DatUcP, DatSplat, DatStorn, DatLikv, DatZdPln, Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, KcZaloha, KcCelkem, KcLikv, CisloObj, RefAD, RefADDod, Firma, DatCreate, DatSave, Pozn, Nothing, Nothing, SpoluBezDPH, SpoluDph, SpoluSDph, VylucitZFa}
            If (Not (parentT_Cis_SpolocnostiRowByFK_T_Fa_T_Cis_Zavody) Is Nothing) Then
                columnValuesArray(29) = parentT_Cis_SpolocnostiRowByFK_T_Fa_T_Cis_Zavody(0)
            End If
            If (Not (parentT_Cis_AgendyRowByFK_T_Fa_T_Cis_Agendy) Is Nothing) Then
                columnValuesArray(30) = parentT_Cis_AgendyRowByFK_T_Fa_T_Cis_Agendy(0)
            End If
            rowT_FaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_FaRow)
            Return rowT_FaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKodFa(ByVal KodFa As Long) As T_FaRow
            Return CType(Me.Rows.Find(New Object() {KodFa}),T_FaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_FaDataTable = CType(MyBase.Clone,T_FaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_FaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKodFa = MyBase.Columns("KodFa")
            Me.columnID = MyBase.Columns("ID")
            Me.columnCisloZak = MyBase.Columns("CisloZak")
            Me.columnCislo = MyBase.Columns("Cislo")
            Me.columnVarSym = MyBase.Columns("VarSym")
            Me.columnStext = MyBase.Columns("Stext")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatUcP = MyBase.Columns("DatUcP")
            Me.columnDatSplat = MyBase.Columns("DatSplat")
            Me.columnDatStorn = MyBase.Columns("DatStorn")
            Me.columnDatLikv = MyBase.Columns("DatLikv")
            Me.columnDatZdPln = MyBase.Columns("DatZdPln")
            Me.columnKc0 = MyBase.Columns("Kc0")
            Me.columnKc1 = MyBase.Columns("Kc1")
            Me.columnKcDPH1 = MyBase.Columns("KcDPH1")
            Me.columnKc2 = MyBase.Columns("Kc2")
            Me.columnKcDPH2 = MyBase.Columns("KcDPH2")
            Me.columnKc3 = MyBase.Columns("Kc3")
            Me.columnKcDPH3 = MyBase.Columns("KcDPH3")
            Me.columnKcZaloha = MyBase.Columns("KcZaloha")
            Me.columnKcCelkem = MyBase.Columns("KcCelkem")
            Me.columnKcLikv = MyBase.Columns("KcLikv")
            Me.columnCisloObj = MyBase.Columns("CisloObj")
            Me.columnRefAD = MyBase.Columns("RefAD")
            Me.columnRefADDod = MyBase.Columns("RefADDod")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnDatCreate = MyBase.Columns("DatCreate")
            Me.columnDatSave = MyBase.Columns("DatSave")
            Me.columnPozn = MyBase.Columns("Pozn")
            Me.columnSpol = MyBase.Columns("Spol")
            Me.columnAgenda = MyBase.Columns("Agenda")
            Me.columnSpoluBezDPH = MyBase.Columns("SpoluBezDPH")
            Me.columnSpoluDph = MyBase.Columns("SpoluDph")
            Me.columnSpoluSDph = MyBase.Columns("SpoluSDph")
            Me.columnVylucitZFa = MyBase.Columns("VylucitZFa")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKodFa = New Global.System.Data.DataColumn("KodFa", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodFa)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCisloZak = New Global.System.Data.DataColumn("CisloZak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloZak)
            Me.columnCislo = New Global.System.Data.DataColumn("Cislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCislo)
            Me.columnVarSym = New Global.System.Data.DataColumn("VarSym", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarSym)
            Me.columnStext = New Global.System.Data.DataColumn("Stext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStext)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDatUcP = New Global.System.Data.DataColumn("DatUcP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatUcP)
            Me.columnDatSplat = New Global.System.Data.DataColumn("DatSplat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSplat)
            Me.columnDatStorn = New Global.System.Data.DataColumn("DatStorn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatStorn)
            Me.columnDatLikv = New Global.System.Data.DataColumn("DatLikv", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatLikv)
            Me.columnDatZdPln = New Global.System.Data.DataColumn("DatZdPln", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatZdPln)
            Me.columnKc0 = New Global.System.Data.DataColumn("Kc0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc0)
            Me.columnKc1 = New Global.System.Data.DataColumn("Kc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc1)
            Me.columnKcDPH1 = New Global.System.Data.DataColumn("KcDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH1)
            Me.columnKc2 = New Global.System.Data.DataColumn("Kc2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc2)
            Me.columnKcDPH2 = New Global.System.Data.DataColumn("KcDPH2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH2)
            Me.columnKc3 = New Global.System.Data.DataColumn("Kc3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc3)
            Me.columnKcDPH3 = New Global.System.Data.DataColumn("KcDPH3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH3)
            Me.columnKcZaloha = New Global.System.Data.DataColumn("KcZaloha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcZaloha)
            Me.columnKcCelkem = New Global.System.Data.DataColumn("KcCelkem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcCelkem)
            Me.columnKcLikv = New Global.System.Data.DataColumn("KcLikv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcLikv)
            Me.columnCisloObj = New Global.System.Data.DataColumn("CisloObj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloObj)
            Me.columnRefAD = New Global.System.Data.DataColumn("RefAD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefAD)
            Me.columnRefADDod = New Global.System.Data.DataColumn("RefADDod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefADDod)
            Me.columnFirma = New Global.System.Data.DataColumn("Firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnDatCreate = New Global.System.Data.DataColumn("DatCreate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCreate)
            Me.columnDatSave = New Global.System.Data.DataColumn("DatSave", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSave)
            Me.columnPozn = New Global.System.Data.DataColumn("Pozn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozn)
            Me.columnSpol = New Global.System.Data.DataColumn("Spol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpol)
            Me.columnAgenda = New Global.System.Data.DataColumn("Agenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenda)
            Me.columnSpoluBezDPH = New Global.System.Data.DataColumn("SpoluBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluBezDPH)
            Me.columnSpoluDph = New Global.System.Data.DataColumn("SpoluDph", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluDph)
            Me.columnSpoluSDph = New Global.System.Data.DataColumn("SpoluSDph", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluSDph)
            Me.columnVylucitZFa = New Global.System.Data.DataColumn("VylucitZFa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVylucitZFa)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKodFa}, true))
            Me.columnKodFa.AutoIncrement = true
            Me.columnKodFa.AutoIncrementSeed = -1
            Me.columnKodFa.AutoIncrementStep = -1
            Me.columnKodFa.AllowDBNull = false
            Me.columnKodFa.ReadOnly = true
            Me.columnKodFa.Unique = true
            Me.columnCisloZak.MaxLength = 50
            Me.columnCislo.MaxLength = 50
            Me.columnVarSym.MaxLength = 50
            Me.columnStext.MaxLength = 250
            Me.columnCisloObj.MaxLength = 50
            Me.columnFirma.MaxLength = 255
            Me.columnPozn.MaxLength = 2147483647
            Me.columnSpoluBezDPH.ReadOnly = true
            Me.columnSpoluDph.ReadOnly = true
            Me.columnSpoluSDph.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_FaRow() As T_FaRow
            Return CType(Me.NewRow,T_FaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_FaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_FaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_FaRowChangedEvent) Is Nothing) Then
                RaiseEvent T_FaRowChanged(Me, New T_FaRowChangeEvent(CType(e.Row,T_FaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_FaRowChangingEvent) Is Nothing) Then
                RaiseEvent T_FaRowChanging(Me, New T_FaRowChangeEvent(CType(e.Row,T_FaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_FaRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_FaRowDeleted(Me, New T_FaRowChangeEvent(CType(e.Row,T_FaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_FaRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_FaRowDeleting(Me, New T_FaRowChangeEvent(CType(e.Row,T_FaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_FaRow(ByVal row As T_FaRow)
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
            attribute2.FixedValue = "T_FaDataTable"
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
    Partial Public Class T_FirmyDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_FirmyRow)
        
        Private columnKodFirmy As Global.System.Data.DataColumn
        
        Private columnVznik As Global.System.Data.DataColumn
        
        Private columnKodPohodaJoch As Global.System.Data.DataColumn
        
        Private columnKodPohodaAga As Global.System.Data.DataColumn
        
        Private columnNazovFirmy As Global.System.Data.DataColumn
        
        Private columnKodPravForma As Global.System.Data.DataColumn
        
        Private columnUlicaCislo As Global.System.Data.DataColumn
        
        Private columnMesto As Global.System.Data.DataColumn
        
        Private columnKodStat As Global.System.Data.DataColumn
        
        Private columnPsc As Global.System.Data.DataColumn
        
        Private columnIco As Global.System.Data.DataColumn
        
        Private columnIcDPH As Global.System.Data.DataColumn
        
        Private columnWww As Global.System.Data.DataColumn
        
        Private columnKodZdrojFirmy As Global.System.Data.DataColumn
        
        Private columnKodVyt As Global.System.Data.DataColumn
        
        Private columnDatVyt As Global.System.Data.DataColumn
        
        Private columnPoznamka As Global.System.Data.DataColumn
        
        Private columnVymazane As Global.System.Data.DataColumn
        
        Private columnKodVymazal As Global.System.Data.DataColumn
        
        Private columnVymazaneDna As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Firmy"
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
        Public ReadOnly Property KodFirmyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodFirmy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VznikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVznik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodPohodaJochColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodPohodaJoch
            End Get
        End Property
        
    End Class
    
End Class
