Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_PlanVykonMesPracStlpec_DoplnRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_PlanVykonMesPracStlpec_Dopln As V_PlanVykonMesPracStlpec_DoplnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPlanPrac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.KodPlanPracColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPlanPrac' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.KodPlanPracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPrac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.KodPracColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPrac' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.KodPracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sadzba() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SadzbaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sadzba' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SadzbaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriemPlanHodin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PriemPlanHodinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriemPlanHodin' in table 'V_PlanVykonMesPracStlpec_Dopln'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PriemPlanHodinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes01' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes02' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes03' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes04' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes05' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes06' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes07' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes08' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes09' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes10' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes11' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes12' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.PlanMes12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod01' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod02' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod03' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod04' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod05' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod06' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod07' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod08' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod09' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod10' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod11' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkutHod12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkutHod12' in table 'V_PlanVykonMesPracStlpec_Dopln' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.SkutHod12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan01' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan02' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan03' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonPlan04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonPlan04' in table 'V_PlanVykonMesPracStlpec_Dopln' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_PlanVykonMesPracStlpec_Dopln.VykonPlan04Column) = value
            End Set
        End Property
        
    End Class
    
End Class
