Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_PracoviskaRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Pracoviska As T_PracoviskaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloPracKalk() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska.CisloPracKalkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloPracKalk' in table 'T_Pracoviska' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska.CisloPracKalkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NazovPracoviska() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska.NazovPracoviskaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazovPracoviska' in table 'T_Pracoviska' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska.NazovPracoviskaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Kalk_PracoviskaRow() As T_Kalk_PracoviskaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Pracoviska_T_Kalk_Pracoviska")),T_Kalk_PracoviskaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Pracoviska_T_Kalk_Pracoviska"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloPracKalkNull() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska.CisloPracKalkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloPracKalkNull()
            Me(Me.tableT_Pracoviska.CisloPracKalkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNazovPracoviskaNull() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska.NazovPracoviskaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNazovPracoviskaNull()
            Me(Me.tableT_Pracoviska.NazovPracoviskaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Pracoviska_Plan_RocnyRows() As T_Pracoviska_Plan_RocnyRow()
            If (Me.Table.ChildRelations("FK_T_Pracoviska_Plan_Rocny_T_Pracoviska") Is Nothing) Then
                Return New T_Pracoviska_Plan_RocnyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Pracoviska_Plan_Rocny_T_Pracoviska")),T_Pracoviska_Plan_RocnyRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Pracoviska_Plan_RocnyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Pracoviska_Plan_Rocny As T_Pracoviska_Plan_RocnyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Pracoviska_Plan_Rocny = CType(Me.Table,T_Pracoviska_Plan_RocnyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPlanPrac() As Integer
            Get
                Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.KodPlanPracColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.KodPlanPracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPrac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.KodPracColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPrac' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.KodPracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sadzba() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.SadzbaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sadzba' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.SadzbaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriemPlanHodin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PriemPlanHodinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriemPlanHodin' in table 'T_Pracoviska_Plan_Rocny' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PriemPlanHodinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes01' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes02' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes03' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes04' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes05' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes06' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes07' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes08' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes09' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes10' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes11' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanMes12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanMes12' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanRok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Pracoviska_Plan_Rocny.PlanRokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanRok' in table 'T_Pracoviska_Plan_Rocny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Pracoviska_Plan_Rocny.PlanRokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_PracoviskaRow() As T_PracoviskaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Pracoviska_Plan_Rocny_T_Pracoviska")),T_PracoviskaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Pracoviska_Plan_Rocny_T_Pracoviska"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_RokyRow() As T_Cis_RokyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Pracoviska_Plan_T_Cis_Roky")),T_Cis_RokyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Pracoviska_Plan_T_Cis_Roky"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRokNull() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.RokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRokNull()
            Me(Me.tableT_Pracoviska_Plan_Rocny.RokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodPracNull() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.KodPracColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodPracNull()
            Me(Me.tableT_Pracoviska_Plan_Rocny.KodPracColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSadzbaNull() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.SadzbaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSadzbaNull()
            Me(Me.tableT_Pracoviska_Plan_Rocny.SadzbaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPriemPlanHodinNull() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PriemPlanHodinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPriemPlanHodinNull()
            Me(Me.tableT_Pracoviska_Plan_Rocny.PriemPlanHodinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes01Null() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PlanMes01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes01Null()
            Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes02Null() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PlanMes02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes02Null()
            Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes03Null() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PlanMes03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes03Null()
            Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes04Null() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PlanMes04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes04Null()
            Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes05Null() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PlanMes05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes05Null()
            Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes06Null() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PlanMes06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes06Null()
            Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes07Null() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PlanMes07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes07Null()
            Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes08Null() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PlanMes08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanMes08Null()
            Me(Me.tableT_Pracoviska_Plan_Rocny.PlanMes08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanMes09Null() As Boolean
            Return Me.IsNull(Me.tableT_Pracoviska_Plan_Rocny.PlanMes09Column)
        End Function
        
    End Class
    
End Class
