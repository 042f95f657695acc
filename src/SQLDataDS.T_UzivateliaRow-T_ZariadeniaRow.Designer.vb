Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_UzivateliaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_FirmyRows() As T_FirmyRow()
            If (Me.Table.ChildRelations("FK_T_Firmy_T_Uzivatelia") Is Nothing) Then
                Return New T_FirmyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Firmy_T_Uzivatelia")),T_FirmyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Firmy_KontaktyRowsByFK_T_Firmy_Kontakty_T_Uzivatelia() As T_Firmy_KontaktyRow()
            If (Me.Table.ChildRelations("FK_T_Firmy_Kontakty_T_Uzivatelia") Is Nothing) Then
                Return New T_Firmy_KontaktyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Firmy_Kontakty_T_Uzivatelia")),T_Firmy_KontaktyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Firmy_KontaktyRowsByFK_T_Firmy_Kontakty_T_Uzivatelia1() As T_Firmy_KontaktyRow()
            If (Me.Table.ChildRelations("FK_T_Firmy_Kontakty_T_Uzivatelia1") Is Nothing) Then
                Return New T_Firmy_KontaktyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Firmy_Kontakty_T_Uzivatelia1")),T_Firmy_KontaktyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Firmy_OsobyRowsByFK_T_Firmy_Osoby_T_Uzivatelia() As T_Firmy_OsobyRow()
            If (Me.Table.ChildRelations("FK_T_Firmy_Osoby_T_Uzivatelia") Is Nothing) Then
                Return New T_Firmy_OsobyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Firmy_Osoby_T_Uzivatelia")),T_Firmy_OsobyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Firmy_OsobyRowsByFK_T_Firmy_Osoby_T_Uzivatelia1() As T_Firmy_OsobyRow()
            If (Me.Table.ChildRelations("FK_T_Firmy_Osoby_T_Uzivatelia1") Is Nothing) Then
                Return New T_Firmy_OsobyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Firmy_Osoby_T_Uzivatelia1")),T_Firmy_OsobyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_SuboryRows() As T_SuboryRow()
            If (Me.Table.ChildRelations("FK_T_Subory_T_Uzivatelia") Is Nothing) Then
                Return New T_SuboryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Subory_T_Uzivatelia")),T_SuboryRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_ZariadeniaRows() As T_ZariadeniaRow()
            If (Me.Table.ChildRelations("FK_T_Zariadenia_T_Uzivatelia") Is Nothing) Then
                Return New T_ZariadeniaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Zariadenia_T_Uzivatelia")),T_ZariadeniaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_VykVyrMesPracRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_VykVyrMesPrac As T_VykVyrMesPracDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_VykVyrMesPrac = CType(Me.Table,T_VykVyrMesPracDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kod() As Integer
            Get
                Return CType(Me(Me.tableT_VykVyrMesPrac.KodColumn),Integer)
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.MesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesiac' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPrac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.KodPracColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPrac' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.KodPracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NazovPracoviska() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.NazovPracoviskaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazovPracoviska' in table 'T_VykVyrMesPrac' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.NazovPracoviskaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloPracKalk() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.CisloPracKalkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloPracKalk' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.CisloPracKalkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.PlanHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanHod' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.PlanHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.PlanVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanVyk' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.PlanVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.SkutHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.SkutHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.SkutVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutVyk' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.SkutVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.PercVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercVyk' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.PercVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KritVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.KritVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KritVyk' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.KritVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KritHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_VykVyrMesPrac.KritHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KritHod' in table 'T_VykVyrMesPrac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_VykVyrMesPrac.KritHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRokNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.RokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRokNull()
            Me(Me.tableT_VykVyrMesPrac.RokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiacNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.MesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiacNull()
            Me(Me.tableT_VykVyrMesPrac.MesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodPracNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.KodPracColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodPracNull()
            Me(Me.tableT_VykVyrMesPrac.KodPracColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNazovPracoviskaNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.NazovPracoviskaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNazovPracoviskaNull()
            Me(Me.tableT_VykVyrMesPrac.NazovPracoviskaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloPracKalkNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.CisloPracKalkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloPracKalkNull()
            Me(Me.tableT_VykVyrMesPrac.CisloPracKalkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanHodNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.PlanHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanHodNull()
            Me(Me.tableT_VykVyrMesPrac.PlanHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanVykNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.PlanVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanVykNull()
            Me(Me.tableT_VykVyrMesPrac.PlanVykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutHodNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.SkutHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutHodNull()
            Me(Me.tableT_VykVyrMesPrac.SkutHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutVykNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.SkutVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutVykNull()
            Me(Me.tableT_VykVyrMesPrac.SkutVykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercVykNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.PercVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercVykNull()
            Me(Me.tableT_VykVyrMesPrac.PercVykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKritVykNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.KritVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKritVykNull()
            Me(Me.tableT_VykVyrMesPrac.KritVykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKritHodNull() As Boolean
            Return Me.IsNull(Me.tableT_VykVyrMesPrac.KritHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKritHodNull()
            Me(Me.tableT_VykVyrMesPrac.KritHodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ZariadeniaRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Zariadenia As T_ZariadeniaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Zariadenia = CType(Me.Table,T_ZariadeniaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kodZariadenia() As Long
            Get
                Return CType(Me(Me.tableT_Zariadenia.kodZariadeniaColumn),Long)
            End Get
            Set
                Me(Me.tableT_Zariadenia.kodZariadeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property typZariadenia() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.typZariadeniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'typZariadenia' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.typZariadeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serioveCislo() As String
            Get
                Return CType(Me(Me.tableT_Zariadenia.serioveCisloColumn),String)
            End Get
            Set
                Me(Me.tableT_Zariadenia.serioveCisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datumOsadenia() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.datumOsadeniaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datumOsadenia' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.datumOsadeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datumZaniku() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.datumZanikuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datumZaniku' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.datumZanikuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kodKategoriaZariadenia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.kodKategoriaZariadeniaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kodKategoriaZariadenia' in table 'T_Zariadenia' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.kodKategoriaZariadeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kodStavZariadenia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.kodStavZariadeniaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kodStavZariadenia' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.kodStavZariadeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pohonTypNazov() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.pohonTypNazovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pohonTypNazov' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.pohonTypNazovColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
