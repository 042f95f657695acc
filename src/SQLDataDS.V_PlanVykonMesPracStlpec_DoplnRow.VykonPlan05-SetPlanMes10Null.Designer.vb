Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_PlanVykonMesPracStlpec_DoplnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan05' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan06' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan07' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan08' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan09' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan10' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan11' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan12' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut01' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut02' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut03' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut04' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut05' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut06' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut07' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut08' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut09' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut10' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut11' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonSkut12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonSkut12' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonSkut12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NazovPracoviska() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.NazovPracoviskaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazovPracoviska' in table 'V_PlanVykonMesPracStlpec_Dopln' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.NazovPracoviskaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodPlanPracNull() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.KodPlanPracColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodPlanPracNull()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.KodPlanPracColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRokNull() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.RokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRokNull()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.RokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodPracNull() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.KodPracColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodPracNull()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.KodPracColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSadzbaNull() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.SadzbaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSadzbaNull()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SadzbaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPriemPlanHodinNull() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PriemPlanHodinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPriemPlanHodinNull()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PriemPlanHodinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes01Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes01Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes02Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes02Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes03Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes03Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes04Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes04Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes05Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes05Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes06Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes06Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes07Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes07Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes08Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes08Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes09Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes09Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes10Null() As Boolean
            Return Me.IsNull(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes10Null()
            Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes10Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
