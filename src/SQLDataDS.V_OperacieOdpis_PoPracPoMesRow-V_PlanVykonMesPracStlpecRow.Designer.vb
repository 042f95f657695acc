Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_OperacieOdpis_PoPracPoMesRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_OperacieOdpis_PoPracPoMes As V_OperacieOdpis_PoPracPoMesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodPracNull() As Boolean
            Return Me.IsNull(Me.tableV_OperacieOdpis_PoPracPoMes.KodPracColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodPracNull()
            Me(Me.tableV_OperacieOdpis_PoPracPoMes.KodPracColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class V_OperacieOdpis_PoPracPoMes_VykonRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_OperacieOdpis_PoPracPoMes_Vykon As V_OperacieOdpis_PoPracPoMes_VykonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_OperacieOdpis_PoPracPoMes_Vykon = CType(Me.Table,V_OperacieOdpis_PoPracPoMes_VykonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumaSkutHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.SumaSkutHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumaSkutHod' in table 'V_OperacieOdpis_PoPracPoMes_Vykon' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.SumaSkutHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pracoviska_nazov() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.Pracoviska_nazovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pracoviska_nazov' in table 'V_OperacieOdpis_PoPracPoMes_Vykon"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.Pracoviska_nazovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdyRok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KdyRokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdyRok' in table 'V_OperacieOdpis_PoPracPoMes_Vykon' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KdyRokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdyMesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KdyMesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdyMesiac' in table 'V_OperacieOdpis_PoPracPoMes_Vykon' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KdyMesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oper_pr() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.Oper_prColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oper_pr' in table 'V_OperacieOdpis_PoPracPoMes_Vykon' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.Oper_prColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPrac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KodPracColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPrac' in table 'V_OperacieOdpis_PoPracPoMes_Vykon' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KodPracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSumaSkutHodNull() As Boolean
            Return Me.IsNull(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.SumaSkutHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSumaSkutHodNull()
            Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.SumaSkutHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracoviska_nazovNull() As Boolean
            Return Me.IsNull(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.Pracoviska_nazovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracoviska_nazovNull()
            Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.Pracoviska_nazovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKdyRokNull() As Boolean
            Return Me.IsNull(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KdyRokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKdyRokNull()
            Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KdyRokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKdyMesiacNull() As Boolean
            Return Me.IsNull(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KdyMesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKdyMesiacNull()
            Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KdyMesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOper_prNull() As Boolean
            Return Me.IsNull(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.Oper_prColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOper_prNull()
            Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.Oper_prColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodPracNull() As Boolean
            Return Me.IsNull(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KodPracColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodPracNull()
            Me(Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.KodPracColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_PlanVykonMesPracStlpecRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_PlanVykonMesPracStlpec As V_PlanVykonMesPracStlpecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_PlanVykonMesPracStlpec = CType(Me.Table,V_PlanVykonMesPracStlpecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPlanPrac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.KodPlanPracColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPlanPrac' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.KodPlanPracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPrac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.KodPracColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPrac' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.KodPracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sadzba() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.SadzbaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sadzba' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.SadzbaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriemPlanHodin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PriemPlanHodinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriemPlanHodin' in table 'V_PlanVykonMesPracStlpec' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PriemPlanHodinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes01' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes02' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes03' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes04' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes05' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes06' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes07' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes08' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes09' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes10' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes11' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes12' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.PlanMes12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.SkutHod01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod01' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.SkutHod01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.SkutHod02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod02' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.SkutHod02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.SkutHod03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod03' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.SkutHod03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec.SkutHod04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod04' in table 'V_PlanVykonMesPracStlpec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec.SkutHod04Column) = value
            End Set
        End Property
        
    End Class
    
End Class
