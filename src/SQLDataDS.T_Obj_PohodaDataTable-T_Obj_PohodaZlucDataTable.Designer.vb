Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Obj_PohodaDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Obj_PohodaRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KcDPH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKcDPH2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Kc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKc3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KcDPH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKcDPH3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property VyrizenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVyrizeno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BDodanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDodano
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DatSaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSave
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SpoluBezDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpoluBezDPH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SpoluDphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpoluDph
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SpoluSDphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpoluSDph
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property VPrHMZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPrHMZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property VPrMJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPrMJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RokPohodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRokPohoda
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As T_Obj_PohodaRow
            Get
                Return CType(Me.Rows(index), T_Obj_PohodaRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_Obj_PohodaRowChanging As T_Obj_PohodaRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_Obj_PohodaRowChanged As T_Obj_PohodaRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_Obj_PohodaRowDeleting As T_Obj_PohodaRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_Obj_PohodaRowDeleted As T_Obj_PohodaRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddT_Obj_PohodaRow(ByVal row As T_Obj_PohodaRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddT_Obj_PohodaRow( _
                    ByVal Spol As Integer, _
                    ByVal ID As Long, _
                    ByVal RelTPObj As Integer, _
                    ByVal CisloZak As String, _
                    ByVal Cislo As String, _
                    ByVal SText As String, _
                    ByVal Datum As Date, _
                    ByVal DatOd As Date, _
                    ByVal DatDo As Date, _
                    ByVal DatDod As Date, _
                    ByVal RefAD As Long, _
                    ByVal Firma As String, _
                    ByVal DatStorn As Date, _
                    ByVal Pdoklad As String, _
                    ByVal Pozn As String, _
                    ByVal Pozn2 As String, _
                    ByVal Kc0 As Decimal, _
                    ByVal Kc1 As Decimal, _
                    ByVal KcDPH1 As Decimal, _
                    ByVal Kc2 As Decimal, _
                    ByVal KcDPH2 As Decimal, _
                    ByVal Kc3 As Decimal, _
                    ByVal KcDPH3 As Decimal, _
                    ByVal Vyrizeno As Boolean, _
                    ByVal BDodano As Boolean, _
                    ByVal DatSave As Date, _
                    ByVal SpoluBezDPH As Decimal, _
                    ByVal SpoluDph As Decimal, _
                    ByVal SpoluSDph As Decimal, _
                    ByVal VPrHMZ As Decimal, _
                    ByVal VPrMJ As Decimal, _
                    ByVal RokPohoda As Integer) As T_Obj_PohodaRow
            Dim T_Obj_PohodaRowObj As T_Obj_PohodaRow = CType(Me.NewRow, T_Obj_PohodaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Spol, ID, RelTPObj, CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, DatStorn, Pdoklad, Pozn, Pozn2, Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, SpoluBezDPH, SpoluDph, SpoluSDph, VPrHMZ, VPrMJ, RokPohoda}
            T_Obj_PohodaRowObj.ItemArray = columnValuesArray
            Me.Rows.Add(T_Obj_PohodaRowObj)
            Return T_Obj_PohodaRowObj
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByKodObj(ByVal KodObj As Long) As T_Obj_PohodaRow
            Return CType(Me.Rows.Find(New Object() {KodObj}), T_Obj_PohodaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Obj_PohodaDataTable = CType(MyBase.Clone, T_Obj_PohodaDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Obj_PohodaDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnKodObj = MyBase.Columns("KodObj")
            Me.columnSpol = MyBase.Columns("Spol")
            Me.columnID = MyBase.Columns("ID")
            Me.columnRelTPObj = MyBase.Columns("RelTPObj")
            Me.columnCisloZak = MyBase.Columns("CisloZak")
            Me.columnCislo = MyBase.Columns("Cislo")
            Me.columnSText = MyBase.Columns("SText")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatOd = MyBase.Columns("DatOd")
            Me.columnDatDo = MyBase.Columns("DatDo")
            Me.columnDatDod = MyBase.Columns("DatDod")
            Me.columnRefAD = MyBase.Columns("RefAD")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnDatStorn = MyBase.Columns("DatStorn")
            Me.columnPdoklad = MyBase.Columns("Pdoklad")
            Me.columnPozn = MyBase.Columns("Pozn")
            Me.columnPozn2 = MyBase.Columns("Pozn2")
            Me.columnKc0 = MyBase.Columns("Kc0")
            Me.columnKc1 = MyBase.Columns("Kc1")
            Me.columnKcDPH1 = MyBase.Columns("KcDPH1")
            Me.columnKc2 = MyBase.Columns("Kc2")
            Me.columnKcDPH2 = MyBase.Columns("KcDPH2")
            Me.columnKc3 = MyBase.Columns("Kc3")
            Me.columnKcDPH3 = MyBase.Columns("KcDPH3")
            Me.columnVyrizeno = MyBase.Columns("Vyrizeno")
            Me.columnBDodano = MyBase.Columns("BDodano")
            Me.columnDatSave = MyBase.Columns("DatSave")
            Me.columnSpoluBezDPH = MyBase.Columns("SpoluBezDPH")
            Me.columnSpoluDph = MyBase.Columns("SpoluDph")
            Me.columnSpoluSDph = MyBase.Columns("SpoluSDph")
            Me.columnVPrHMZ = MyBase.Columns("VPrHMZ")
            Me.columnVPrMJ = MyBase.Columns("VPrMJ")
            Me.columnRokPohoda = MyBase.Columns("RokPohoda")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnKodObj = New Global.System.Data.DataColumn("KodObj", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodObj)
            Me.columnSpol = New Global.System.Data.DataColumn("Spol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpol)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnRelTPObj = New Global.System.Data.DataColumn("RelTPObj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelTPObj)
            Me.columnCisloZak = New Global.System.Data.DataColumn("CisloZak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloZak)
            Me.columnCislo = New Global.System.Data.DataColumn("Cislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCislo)
            Me.columnSText = New Global.System.Data.DataColumn("SText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSText)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDatOd = New Global.System.Data.DataColumn("DatOd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatOd)
            Me.columnDatDo = New Global.System.Data.DataColumn("DatDo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDo)
            Me.columnDatDod = New Global.System.Data.DataColumn("DatDod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDod)
            Me.columnRefAD = New Global.System.Data.DataColumn("RefAD", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefAD)
            Me.columnFirma = New Global.System.Data.DataColumn("Firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnDatStorn = New Global.System.Data.DataColumn("DatStorn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatStorn)
            Me.columnPdoklad = New Global.System.Data.DataColumn("Pdoklad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdoklad)
            Me.columnPozn = New Global.System.Data.DataColumn("Pozn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozn)
            Me.columnPozn2 = New Global.System.Data.DataColumn("Pozn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozn2)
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
            Me.columnVyrizeno = New Global.System.Data.DataColumn("Vyrizeno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVyrizeno)
            Me.columnBDodano = New Global.System.Data.DataColumn("BDodano", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDodano)
            Me.columnDatSave = New Global.System.Data.DataColumn("DatSave", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSave)
            Me.columnSpoluBezDPH = New Global.System.Data.DataColumn("SpoluBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluBezDPH)
            Me.columnSpoluDph = New Global.System.Data.DataColumn("SpoluDph", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluDph)
            Me.columnSpoluSDph = New Global.System.Data.DataColumn("SpoluSDph", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluSDph)
            Me.columnVPrHMZ = New Global.System.Data.DataColumn("VPrHMZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPrHMZ)
            Me.columnVPrMJ = New Global.System.Data.DataColumn("VPrMJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPrMJ)
            Me.columnRokPohoda = New Global.System.Data.DataColumn("RokPohoda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRokPohoda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKodObj}, True))
            Me.columnKodObj.AutoIncrement = True
            Me.columnKodObj.AutoIncrementSeed = -1
            Me.columnKodObj.AutoIncrementStep = -1
            Me.columnKodObj.AllowDBNull = False
            Me.columnKodObj.ReadOnly = True
            Me.columnKodObj.Unique = True
            Me.columnCisloZak.MaxLength = 50
            Me.columnCislo.MaxLength = 50
            Me.columnSText.MaxLength = 250
            Me.columnFirma.MaxLength = 255
            Me.columnPdoklad.MaxLength = 50
            Me.columnPozn.MaxLength = 2147483647
            Me.columnPozn2.MaxLength = 2147483647
            Me.columnSpoluBezDPH.ReadOnly = True
            Me.columnSpoluDph.ReadOnly = True
            Me.columnSpoluSDph.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewT_Obj_PohodaRow() As T_Obj_PohodaRow
            Return CType(Me.NewRow, T_Obj_PohodaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Obj_PohodaRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Obj_PohodaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Obj_PohodaRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Obj_PohodaRowChanged(Me, New T_Obj_PohodaRowChangeEvent(CType(e.Row, T_Obj_PohodaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Obj_PohodaRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Obj_PohodaRowChanging(Me, New T_Obj_PohodaRowChangeEvent(CType(e.Row, T_Obj_PohodaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Obj_PohodaRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Obj_PohodaRowDeleted(Me, New T_Obj_PohodaRowChangeEvent(CType(e.Row, T_Obj_PohodaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Obj_PohodaRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Obj_PohodaRowDeleting(Me, New T_Obj_PohodaRowChangeEvent(CType(e.Row, T_Obj_PohodaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveT_Obj_PohodaRow(ByVal row As T_Obj_PohodaRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "T_Obj_PohodaDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class T_Obj_PohodaZlucDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Obj_PohodaZlucRow)

        Private columnKodObj As Global.System.Data.DataColumn

        Private columnSpol As Global.System.Data.DataColumn

        Private columnID As Global.System.Data.DataColumn

        Private columnRelTPObj As Global.System.Data.DataColumn

        Private columnDruhObj As Global.System.Data.DataColumn

        Private columnCisloZak As Global.System.Data.DataColumn

        Private columnCislo As Global.System.Data.DataColumn

        Private columnSText As Global.System.Data.DataColumn

        Private columnDatum As Global.System.Data.DataColumn

        Private columnDatOd As Global.System.Data.DataColumn

        Private columnDatDo As Global.System.Data.DataColumn

        Private columnDatDod As Global.System.Data.DataColumn

        Private columnRefAD As Global.System.Data.DataColumn

        Private columnFirma As Global.System.Data.DataColumn

        Private columnDatStorn As Global.System.Data.DataColumn

        Private columnPdoklad As Global.System.Data.DataColumn

        Private columnPozn As Global.System.Data.DataColumn

        Private columnPozn2 As Global.System.Data.DataColumn

        Private columnKc0 As Global.System.Data.DataColumn

        Private columnKc1 As Global.System.Data.DataColumn

        Private columnKcDPH1 As Global.System.Data.DataColumn

        Private columnKc2 As Global.System.Data.DataColumn

        Private columnKcDPH2 As Global.System.Data.DataColumn

        Private columnKc3 As Global.System.Data.DataColumn

        Private columnKcDPH3 As Global.System.Data.DataColumn

        Private columnVyrizeno As Global.System.Data.DataColumn

        Private columnBDodano As Global.System.Data.DataColumn

        Private columnDatSave As Global.System.Data.DataColumn

        Private columnSpoluBezDPH As Global.System.Data.DataColumn

        Private columnSpoluDph As Global.System.Data.DataColumn

        Private columnSpoluSDph As Global.System.Data.DataColumn

        Private columnVPrHMZ As Global.System.Data.DataColumn

        Private columnVPrMJ As Global.System.Data.DataColumn

        Private columnRokPohoda As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_Obj_PohodaZlucRowChanging As T_Obj_PohodaZlucRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_Obj_PohodaZlucRowChanged As T_Obj_PohodaZlucRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_Obj_PohodaZlucRowDeleting As T_Obj_PohodaZlucRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_Obj_PohodaZlucRowDeleted As T_Obj_PohodaZlucRowChangeEventHandler

    End Class

End Class
