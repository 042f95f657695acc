Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_VykVyrMes_DoplRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_VykVyrMes_Dopl As V_VykVyrMes_DoplDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKritHodNull()
            Me(Me.tableV_VykVyrMes_Dopl.KritHodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Public Class V_VykVyrMes_KumulRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_VykVyrMes_Kumul As V_VykVyrMes_KumulDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_VykVyrMes_Kumul = CType(Me.Table,V_VykVyrMes_KumulDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Return CType(Me(Me.tableV_VykVyrMes_Kumul.RokColumn),Integer)
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul.MesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesiac' in table 'V_VykVyrMes_Kumul' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul.PlanHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanHod' in table 'V_VykVyrMes_Kumul' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul.PlanHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul.PlanVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanVyk' in table 'V_VykVyrMes_Kumul' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul.PlanVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul.SkutHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod' in table 'V_VykVyrMes_Kumul' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul.SkutHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul.SkutVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutVyk' in table 'V_VykVyrMes_Kumul' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul.SkutVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiacNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul.MesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiacNull()
            Me(Me.tableV_VykVyrMes_Kumul.MesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanHodNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul.PlanHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanHodNull()
            Me(Me.tableV_VykVyrMes_Kumul.PlanHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanVykNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul.PlanVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanVykNull()
            Me(Me.tableV_VykVyrMes_Kumul.PlanVykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutHodNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul.SkutHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutHodNull()
            Me(Me.tableV_VykVyrMes_Kumul.SkutHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutVykNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul.SkutVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutVykNull()
            Me(Me.tableV_VykVyrMes_Kumul.SkutVykColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class V_VykVyrMes_Kumul_DoplRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_VykVyrMes_Kumul_Dopl As V_VykVyrMes_Kumul_DoplDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_VykVyrMes_Kumul_Dopl = CType(Me.Table,V_VykVyrMes_Kumul_DoplDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Return CType(Me(Me.tableV_VykVyrMes_Kumul_Dopl.RokColumn),Integer)
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul_Dopl.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul_Dopl.MesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesiac' in table 'V_VykVyrMes_Kumul_Dopl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul_Dopl.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul_Dopl.PlanHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanHod' in table 'V_VykVyrMes_Kumul_Dopl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul_Dopl.PlanHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul_Dopl.PlanVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanVyk' in table 'V_VykVyrMes_Kumul_Dopl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul_Dopl.PlanVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul_Dopl.SkutHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod' in table 'V_VykVyrMes_Kumul_Dopl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul_Dopl.SkutHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul_Dopl.SkutVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutVyk' in table 'V_VykVyrMes_Kumul_Dopl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul_Dopl.SkutVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul_Dopl.PercVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercVyk' in table 'V_VykVyrMes_Kumul_Dopl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul_Dopl.PercVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KritVyk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul_Dopl.KritVykColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KritVyk' in table 'V_VykVyrMes_Kumul_Dopl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul_Dopl.KritVykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KritHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMes_Kumul_Dopl.KritHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KritHod' in table 'V_VykVyrMes_Kumul_Dopl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMes_Kumul_Dopl.KritHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiacNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul_Dopl.MesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiacNull()
            Me(Me.tableV_VykVyrMes_Kumul_Dopl.MesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanHodNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul_Dopl.PlanHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanHodNull()
            Me(Me.tableV_VykVyrMes_Kumul_Dopl.PlanHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanVykNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul_Dopl.PlanVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanVykNull()
            Me(Me.tableV_VykVyrMes_Kumul_Dopl.PlanVykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutHodNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul_Dopl.SkutHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutHodNull()
            Me(Me.tableV_VykVyrMes_Kumul_Dopl.SkutHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkutVykNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul_Dopl.SkutVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkutVykNull()
            Me(Me.tableV_VykVyrMes_Kumul_Dopl.SkutVykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercVykNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul_Dopl.PercVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercVykNull()
            Me(Me.tableV_VykVyrMes_Kumul_Dopl.PercVykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKritVykNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul_Dopl.KritVykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKritVykNull()
            Me(Me.tableV_VykVyrMes_Kumul_Dopl.KritVykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKritHodNull() As Boolean
            Return Me.IsNull(Me.tableV_VykVyrMes_Kumul_Dopl.KritHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKritHodNull()
            Me(Me.tableV_VykVyrMes_Kumul_Dopl.KritHodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_VykVyrMesPrac_InsertRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_VykVyrMesPrac_Insert As V_VykVyrMesPrac_InsertDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_VykVyrMesPrac_Insert = CType(Me.Table,V_VykVyrMesPrac_InsertDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMesPrac_Insert.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'V_VykVyrMesPrac_Insert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMesPrac_Insert.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As Integer
            Get
                Return CType(Me(Me.tableV_VykVyrMesPrac_Insert.MesiacColumn),Integer)
            End Get
            Set
                Me(Me.tableV_VykVyrMesPrac_Insert.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPrac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMesPrac_Insert.KodPracColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPrac' in table 'V_VykVyrMesPrac_Insert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMesPrac_Insert.KodPracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NazovPracoviska() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMesPrac_Insert.NazovPracoviskaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazovPracoviska' in table 'V_VykVyrMesPrac_Insert' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMesPrac_Insert.NazovPracoviskaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloPracKalk() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMesPrac_Insert.CisloPracKalkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloPracKalk' in table 'V_VykVyrMesPrac_Insert' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMesPrac_Insert.CisloPracKalkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sadzba() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMesPrac_Insert.SadzbaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sadzba' in table 'V_VykVyrMesPrac_Insert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMesPrac_Insert.SadzbaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMesPrac_Insert.SkutHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod' in table 'V_VykVyrMesPrac_Insert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMesPrac_Insert.SkutHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanHod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_VykVyrMesPrac_Insert.PlanHodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanHod' in table 'V_VykVyrMesPrac_Insert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_VykVyrMesPrac_Insert.PlanHodColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
