Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_FaDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_FaRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_FaRowChanged As V_FaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_FaRowDeleting As V_FaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_FaRowDeleted As V_FaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_FaRow(ByVal row As V_FaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_FaRow( _
                    ByVal KodFa As Long,  _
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
                    ByVal DruhAgendy As String,  _
                    ByVal Agenda As Integer,  _
                    ByVal SpoluBezDPH As Decimal,  _
                    ByVal SpoluDph As Decimal,  _
                    ByVal SpoluSDph As Decimal,  _
                    ByVal VylucitZFa As Boolean,  _
                    ByVal DatumRokMes As String,  _
                    ByVal DatumRok As Integer,  _
                    ByVal DatumRokTyzd As String,  _
                    ByVal DatumRokQ As String,  _
                    ByVal Pocet As Integer,  _
                    ByVal Mesiac As String,  _
                    ByVal SpolSkratka As String,  _
                    ByVal SpolCelyNazov As String,  _
                    ByVal Spol As Integer) As V_FaRow
            Dim rowV_FaRow As V_FaRow = CType(Me.NewRow,V_FaRow)
            Dim columnValuesArray() As Object = New Object() {KodFa, ID, CisloZak, Cislo, VarSym, Stext, Datum, DatUcP, DatSplat, DatStorn, DatLikv, DatZdPln, Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, KcZaloha, KcCelkem, KcLikv, CisloObj, RefAD, RefADDod, Firma, DatCreate, DatSave, Pozn, DruhAgendy, Agenda, SpoluBezDPH, SpoluDph, SpoluSDph, VylucitZFa, DatumRokMes, DatumRok, DatumRokTyzd, DatumRokQ, Pocet, Mesiac, SpolSkratka, SpolCelyNazov, Spol}
            rowV_FaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_FaRow)
            Return rowV_FaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKodFa(ByVal KodFa As Long) As V_FaRow
            Return CType(Me.Rows.Find(New Object() {KodFa}),V_FaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_FaDataTable = CType(MyBase.Clone,V_FaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_FaDataTable()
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
            Me.columnDruhAgendy = MyBase.Columns("DruhAgendy")
            Me.columnAgenda = MyBase.Columns("Agenda")
            Me.columnSpoluBezDPH = MyBase.Columns("SpoluBezDPH")
            Me.columnSpoluDph = MyBase.Columns("SpoluDph")
            Me.columnSpoluSDph = MyBase.Columns("SpoluSDph")
            Me.columnVylucitZFa = MyBase.Columns("VylucitZFa")
            Me.columnDatumRokMes = MyBase.Columns("DatumRokMes")
            Me.columnDatumRok = MyBase.Columns("DatumRok")
            Me.columnDatumRokTyzd = MyBase.Columns("DatumRokTyzd")
            Me.columnDatumRokQ = MyBase.Columns("DatumRokQ")
            Me.columnPocet = MyBase.Columns("Pocet")
            Me.columnMesiac = MyBase.Columns("Mesiac")
            Me.columnSpolSkratka = MyBase.Columns("SpolSkratka")
            Me.columnSpolCelyNazov = MyBase.Columns("SpolCelyNazov")
            Me.columnSpol = MyBase.Columns("Spol")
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
            Me.columnDruhAgendy = New Global.System.Data.DataColumn("DruhAgendy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhAgendy)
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
            Me.columnDatumRokMes = New Global.System.Data.DataColumn("DatumRokMes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokMes)
            Me.columnDatumRok = New Global.System.Data.DataColumn("DatumRok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRok)
            Me.columnDatumRokTyzd = New Global.System.Data.DataColumn("DatumRokTyzd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokTyzd)
            Me.columnDatumRokQ = New Global.System.Data.DataColumn("DatumRokQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokQ)
            Me.columnPocet = New Global.System.Data.DataColumn("Pocet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocet)
            Me.columnMesiac = New Global.System.Data.DataColumn("Mesiac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiac)
            Me.columnSpolSkratka = New Global.System.Data.DataColumn("SpolSkratka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpolSkratka)
            Me.columnSpolCelyNazov = New Global.System.Data.DataColumn("SpolCelyNazov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpolCelyNazov)
            Me.columnSpol = New Global.System.Data.DataColumn("Spol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpol)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKodFa}, true))
            Me.columnKodFa.AllowDBNull = false
            Me.columnKodFa.Unique = true
            Me.columnCisloZak.MaxLength = 50
            Me.columnCislo.MaxLength = 50
            Me.columnVarSym.MaxLength = 50
            Me.columnStext.MaxLength = 250
            Me.columnCisloObj.MaxLength = 50
            Me.columnFirma.MaxLength = 255
            Me.columnPozn.MaxLength = 2147483647
            Me.columnDruhAgendy.MaxLength = 50
            Me.columnSpoluBezDPH.ReadOnly = true
            Me.columnSpoluDph.ReadOnly = true
            Me.columnSpoluSDph.ReadOnly = true
            Me.columnDatumRokMes.ReadOnly = true
            Me.columnDatumRokMes.MaxLength = 7
            Me.columnDatumRok.ReadOnly = true
            Me.columnDatumRokTyzd.ReadOnly = true
            Me.columnDatumRokTyzd.MaxLength = 8
            Me.columnDatumRokQ.ReadOnly = true
            Me.columnDatumRokQ.MaxLength = 7
            Me.columnPocet.ReadOnly = true
            Me.columnMesiac.ReadOnly = true
            Me.columnMesiac.MaxLength = 6
            Me.columnSpolSkratka.MaxLength = 50
            Me.columnSpolCelyNazov.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_FaRow() As V_FaRow
            Return CType(Me.NewRow,V_FaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_FaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_FaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_FaRowChanged(Me, New V_FaRowChangeEvent(CType(e.Row,V_FaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_FaRowChanging(Me, New V_FaRowChangeEvent(CType(e.Row,V_FaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_FaRowDeleted(Me, New V_FaRowChangeEvent(CType(e.Row,V_FaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_FaRowDeleting(Me, New V_FaRowChangeEvent(CType(e.Row,V_FaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_FaRow(ByVal row As V_FaRow)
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
            attribute2.FixedValue = "V_FaDataTable"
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
    Partial Public Class V_FirmyDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_FirmyRow)
        
        Private columnNazovFirmy As Global.System.Data.DataColumn
        
        Private columnKodPravForma As Global.System.Data.DataColumn
        
        Private columnKodFirmy As Global.System.Data.DataColumn
        
        Private columnUlicaCislo As Global.System.Data.DataColumn
        
        Private columnMesto As Global.System.Data.DataColumn
        
        Private columnKodStat As Global.System.Data.DataColumn
        
        Private columnPsc As Global.System.Data.DataColumn
        
        Private columnIco As Global.System.Data.DataColumn
        
        Private columnIcDPH As Global.System.Data.DataColumn
        
        Private columnWww As Global.System.Data.DataColumn
        
        Private columnDatVyt As Global.System.Data.DataColumn
        
        Private columnStat As Global.System.Data.DataColumn
        
        Private columnVytMeno As Global.System.Data.DataColumn
        
        Private columnVytIni As Global.System.Data.DataColumn
        
        Private columnKodVyt As Global.System.Data.DataColumn
        
        Private columnPoznamka As Global.System.Data.DataColumn
        
        Private columnZdrojFirmy As Global.System.Data.DataColumn
        
        Private columnKodZdrojFirmy As Global.System.Data.DataColumn
        
        Private columnKodVymazal As Global.System.Data.DataColumn
        
        Private columnVymazaneDna As Global.System.Data.DataColumn
        
        Private columnVymazane As Global.System.Data.DataColumn
        
        Private columnKodPohodaJoch As Global.System.Data.DataColumn
        
        Private columnKodPohodaAga As Global.System.Data.DataColumn
        
        Private columnVznik As Global.System.Data.DataColumn
        
        Private columnVznikText As Global.System.Data.DataColumn
        
        Private columnKodTypFirmy As Global.System.Data.DataColumn
        
        Private columnTypyFirmyText As Global.System.Data.DataColumn
        
        Private columnDatPoslKont As Global.System.Data.DataColumn
        
        Private columnExistSub As Global.System.Data.DataColumn
        
        Private columnPocetRovnakyNazov As Global.System.Data.DataColumn
        
        Private columnPocetRovnakeIco As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_FirmyRowChanging As V_FirmyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_FirmyRowChanged As V_FirmyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_FirmyRowDeleting As V_FirmyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_FirmyRowDeleted As V_FirmyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_Firmy"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
