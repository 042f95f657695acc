Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Firmy_OsobyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVymazaneNull()
            Me(Me.tableT_Firmy_Osoby.VymazaneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodVymazalNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.KodVymazalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodVymazalNull()
            Me(Me.tableT_Firmy_Osoby.KodVymazalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVymazaneDnaNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.VymazaneDnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVymazaneDnaNull()
            Me(Me.tableT_Firmy_Osoby.VymazaneDnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodVytNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.KodVytColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodVytNull()
            Me(Me.tableT_Firmy_Osoby.KodVytColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatVytNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.DatVytColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatVytNull()
            Me(Me.tableT_Firmy_Osoby.DatVytColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Firmy_KontaktyRows() As T_Firmy_KontaktyRow()
            If (Me.Table.ChildRelations("FK_T_Firmy_Kontakty_T_Firmy_Osoby") Is Nothing) Then
                Return New T_Firmy_KontaktyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Firmy_Kontakty_T_Firmy_Osoby")),T_Firmy_KontaktyRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Firmy_TypFirmyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Firmy_TypFirmy As T_Firmy_TypFirmyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Firmy_TypFirmy = CType(Me.Table,T_Firmy_TypFirmyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdrTypFirmy() As Integer
            Get
                Return CType(Me(Me.tableT_Firmy_TypFirmy.KodAdrTypFirmyColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Firmy_TypFirmy.KodAdrTypFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodFirmy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_TypFirmy.KodFirmyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodFirmy' in table 'T_Firmy_TypFirmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_TypFirmy.KodFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodTypFirmy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_TypFirmy.KodTypFirmyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodTypFirmy' in table 'T_Firmy_TypFirmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_TypFirmy.KodTypFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_TypyFirmyRow() As T_Cis_TypyFirmyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Adr_TypFirmy_T_Cis_TypyFirmy")),T_Cis_TypyFirmyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Adr_TypFirmy_T_Cis_TypyFirmy"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodFirmyNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_TypFirmy.KodFirmyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodFirmyNull()
            Me(Me.tableT_Firmy_TypFirmy.KodFirmyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodTypFirmyNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_TypFirmy.KodTypFirmyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodTypFirmyNull()
            Me(Me.tableT_Firmy_TypFirmy.KodTypFirmyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Kalk_PracoviskaRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Kalk_Pracoviska As T_Kalk_PracoviskaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Kalk_Pracoviska = CType(Me.Table,T_Kalk_PracoviskaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPracovisko() As Integer
            Get
                Return CType(Me(Me.tableT_Kalk_Pracoviska.KodPracoviskoColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Kalk_Pracoviska.KodPracoviskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pr() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Kalk_Pracoviska.prColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pr' in table 'T_Kalk_Pracoviska' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Kalk_Pracoviska.prColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nazov() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Kalk_Pracoviska.nazovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazov' in table 'T_Kalk_Pracoviska' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Kalk_Pracoviska.nazovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property por() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Kalk_Pracoviska.porColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por' in table 'T_Kalk_Pracoviska' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Kalk_Pracoviska.porColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Kalk_Pracoviska.tpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tp' in table 'T_Kalk_Pracoviska' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Kalk_Pracoviska.tpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsprNull() As Boolean
            Return Me.IsNull(Me.tableT_Kalk_Pracoviska.prColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetprNull()
            Me(Me.tableT_Kalk_Pracoviska.prColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnazovNull() As Boolean
            Return Me.IsNull(Me.tableT_Kalk_Pracoviska.nazovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnazovNull()
            Me(Me.tableT_Kalk_Pracoviska.nazovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsporNull() As Boolean
            Return Me.IsNull(Me.tableT_Kalk_Pracoviska.porColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetporNull()
            Me(Me.tableT_Kalk_Pracoviska.porColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstpNull() As Boolean
            Return Me.IsNull(Me.tableT_Kalk_Pracoviska.tpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettpNull()
            Me(Me.tableT_Kalk_Pracoviska.tpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_PracoviskaRows() As T_PracoviskaRow()
            If (Me.Table.ChildRelations("FK_T_Pracoviska_T_Kalk_Pracoviska") Is Nothing) Then
                Return New T_PracoviskaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Pracoviska_T_Kalk_Pracoviska")),T_PracoviskaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_KoefZavOdPriemVykonovRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_KoefZavOdPriemVykonov As T_KoefZavOdPriemVykonovDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_KoefZavOdPriemVykonov = CType(Me.Table,T_KoefZavOdPriemVykonovDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodKoefZavVyk() As Integer
            Get
                Return CType(Me(Me.tableT_KoefZavOdPriemVykonov.KodKoefZavVykColumn),Integer)
            End Get
            Set
                Me(Me.tableT_KoefZavOdPriemVykonov.KodKoefZavVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_KoefZavOdPriemVykonov.MesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesiac' in table 'T_KoefZavOdPriemVykonov' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KoefZavOdPriemVykonov.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Koeficient() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_KoefZavOdPriemVykonov.KoeficientColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Koeficient' in table 'T_KoefZavOdPriemVykonov' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KoefZavOdPriemVykonov.KoeficientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiacNull() As Boolean
            Return Me.IsNull(Me.tableT_KoefZavOdPriemVykonov.MesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiacNull()
            Me(Me.tableT_KoefZavOdPriemVykonov.MesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoeficientNull() As Boolean
            Return Me.IsNull(Me.tableT_KoefZavOdPriemVykonov.KoeficientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoeficientNull()
            Me(Me.tableT_KoefZavOdPriemVykonov.KoeficientColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ObjRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Obj As T_ObjDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Obj = CType(Me.Table,T_ObjDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodObj() As Long
            Get
                Return CType(Me(Me.tableT_Obj.KodObjColumn),Long)
            End Get
            Set
                Me(Me.tableT_Obj.KodObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.SpolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spol' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.SpolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhObj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DruhObjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhObj' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DruhObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RelTPObj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.RelTPObjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelTPObj' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.RelTPObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloZak() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.CisloZakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloZak' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.CisloZakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.CisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cislo' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.CisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SText() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.STextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SText' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.STextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatOd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatOdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOd' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatOdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatDoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDo' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatDoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatDodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDod' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatDodColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
