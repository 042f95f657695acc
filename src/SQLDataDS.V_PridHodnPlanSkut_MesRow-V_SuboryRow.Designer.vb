Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_PridHodnPlanSkut_MesRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_PridHodnPlanSkut_Mes As V_PridHodnPlanSkut_MesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kod() As Integer
            Get
                Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes.KodColumn),Integer)
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes.KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'V_PridHodnPlanSkut_Mes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes.MesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesiac' in table 'V_PridHodnPlanSkut_Mes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanVynosy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes.PlanVynosyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanVynosy' in table 'V_PridHodnPlanSkut_Mes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes.PlanVynosyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMatNakl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes.PlanMatNaklColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMatNakl' in table 'V_PridHodnPlanSkut_Mes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes.PlanMatNaklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutMatNakl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes.SkutMatNaklColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutMatNakl' in table 'V_PridHodnPlanSkut_Mes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes.SkutMatNaklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutVynosy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes.SkutVynosyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutVynosy' in table 'V_PridHodnPlanSkut_Mes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes.SkutVynosyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanPridHodn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes.PlanPridHodnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanPridHodn' in table 'V_PridHodnPlanSkut_Mes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes.PlanPridHodnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutPridHodn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes.SkutPridHodnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutPridHodn' in table 'V_PridHodnPlanSkut_Mes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes.SkutPridHodnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRokNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes.RokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRokNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes.RokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiacNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes.MesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiacNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes.MesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanVynosyNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes.PlanVynosyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanVynosyNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes.PlanVynosyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMatNaklNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes.PlanMatNaklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMatNaklNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes.PlanMatNaklColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutMatNaklNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes.SkutMatNaklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutMatNaklNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes.SkutMatNaklColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutVynosyNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes.SkutVynosyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutVynosyNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes.SkutVynosyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanPridHodnNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes.PlanPridHodnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanPridHodnNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes.PlanPridHodnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutPridHodnNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes.SkutPridHodnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutPridHodnNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes.SkutPridHodnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class V_PridHodnPlanSkut_Mes_KumulRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_PridHodnPlanSkut_Mes_Kumul As V_PridHodnPlanSkut_Mes_KumulDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_PridHodnPlanSkut_Mes_Kumul = CType(Me.Table,V_PridHodnPlanSkut_Mes_KumulDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'V_PridHodnPlanSkut_Mes_Kumul' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.MesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesiac' in table 'V_PridHodnPlanSkut_Mes_Kumul' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kod() As Integer
            Get
                Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.KodColumn),Integer)
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanVynosy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanVynosyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanVynosy' in table 'V_PridHodnPlanSkut_Mes_Kumul' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanVynosyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMatNakl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanMatNaklColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMatNakl' in table 'V_PridHodnPlanSkut_Mes_Kumul' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanMatNaklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutVynosy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutVynosyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutVynosy' in table 'V_PridHodnPlanSkut_Mes_Kumul' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutVynosyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutMatNakl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutMatNaklColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutMatNakl' in table 'V_PridHodnPlanSkut_Mes_Kumul' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutMatNaklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanPridHodn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanPridHodnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanPridHodn' in table 'V_PridHodnPlanSkut_Mes_Kumul' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanPridHodnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutPridHodn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutPridHodnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutPridHodn' in table 'V_PridHodnPlanSkut_Mes_Kumul' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutPridHodnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRokNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes_Kumul.RokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRokNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.RokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiacNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes_Kumul.MesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiacNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.MesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanVynosyNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanVynosyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanVynosyNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanVynosyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMatNaklNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanMatNaklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMatNaklNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanMatNaklColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutVynosyNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutVynosyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutVynosyNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutVynosyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutMatNaklNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutMatNaklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutMatNaklNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutMatNaklColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanPridHodnNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanPridHodnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanPridHodnNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.PlanPridHodnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutPridHodnNull() As Boolean
            Return Me.IsNull(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutPridHodnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutPridHodnNull()
            Me(Me.tableV_PridHodnPlanSkut_Mes_Kumul.SkutPridHodnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_SuboryRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Subory As V_SuboryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_Subory = CType(Me.Table,V_SuboryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSubor() As Integer
            Get
                Return CType(Me(Me.tableV_Subory.KodSuborColumn),Integer)
            End Get
            Set
                Me(Me.tableV_Subory.KodSuborColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodModul() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Subory.KodModulColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodModul' in table 'V_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Subory.KodModulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodKontakt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Subory.KodKontaktColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodKontakt' in table 'V_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Subory.KodKontaktColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
