Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_CasAktualizacieRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_CasAktualizacie As T_CasAktualizacieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fakt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_CasAktualizacie.FaktColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fakt' in table 'T_CasAktualizacie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CasAktualizacie.FaktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctDennik() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_CasAktualizacie.UctDennikColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctDennik' in table 'T_CasAktualizacie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CasAktualizacie.UctDennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObjNull() As Boolean
            Return Me.IsNull(Me.tableT_CasAktualizacie.ObjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObjNull()
            Me(Me.tableT_CasAktualizacie.ObjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKalkNull() As Boolean
            Return Me.IsNull(Me.tableT_CasAktualizacie.KalkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKalkNull()
            Me(Me.tableT_CasAktualizacie.KalkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFaktNull() As Boolean
            Return Me.IsNull(Me.tableT_CasAktualizacie.FaktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFaktNull()
            Me(Me.tableT_CasAktualizacie.FaktColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUctDennikNull() As Boolean
            Return Me.IsNull(Me.tableT_CasAktualizacie.UctDennikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUctDennikNull()
            Me(Me.tableT_CasAktualizacie.UctDennikColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_AgendyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_Agendy As T_Cis_AgendyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_Agendy = CType(Me.Table,T_Cis_AgendyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodDruhAgendy() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_Agendy.KodDruhAgendyColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_Agendy.KodDruhAgendyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhAgendy() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Agendy.DruhAgendyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhAgendy' in table 'T_Cis_Agendy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Agendy.DruhAgendyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDruhAgendyNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Agendy.DruhAgendyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDruhAgendyNull()
            Me(Me.tableT_Cis_Agendy.DruhAgendyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Cis_CisRadyFaRows() As T_Cis_CisRadyFaRow()
            If (Me.Table.ChildRelations("FK_T_Cis_CisRadyFa_T_Druh_Fa") Is Nothing) Then
                Return New T_Cis_CisRadyFaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Cis_CisRadyFa_T_Druh_Fa")),T_Cis_CisRadyFaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_FaRows() As T_FaRow()
            If (Me.Table.ChildRelations("FK_T_Fa_T_Cis_Agendy") Is Nothing) Then
                Return New T_FaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Fa_T_Cis_Agendy")),T_FaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_CisRadyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_CisRady As T_Cis_CisRadyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_CisRady = CType(Me.Table,T_Cis_CisRadyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodCisRadFa() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_CisRady.KodCisRadFaColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_CisRady.KodCisRadFaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRady.SpolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spol' in table 'T_Cis_CisRady' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRady.SpolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRady.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'T_Cis_CisRady' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRady.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextKod() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRady.TextKodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextKod' in table 'T_Cis_CisRady' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRady.TextKodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agenda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRady.AgendaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agenda' in table 'T_Cis_CisRady' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRady.AgendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PopisDruh() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRady.PopisDruhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PopisDruh' in table 'T_Cis_CisRady' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRady.PopisDruhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRady.SpolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolNull()
            Me(Me.tableT_Cis_CisRady.SpolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRokNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRady.RokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRokNull()
            Me(Me.tableT_Cis_CisRady.RokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTextKodNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRady.TextKodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTextKodNull()
            Me(Me.tableT_Cis_CisRady.TextKodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAgendaNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRady.AgendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAgendaNull()
            Me(Me.tableT_Cis_CisRady.AgendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPopisDruhNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRady.PopisDruhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPopisDruhNull()
            Me(Me.tableT_Cis_CisRady.PopisDruhColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_CisRadyFaRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_CisRadyFa As T_Cis_CisRadyFaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_CisRadyFa = CType(Me.Table,T_Cis_CisRadyFaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodCisRadFa() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_CisRadyFa.KodCisRadFaColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_CisRadyFa.KodCisRadFaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRadyFa.SpolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spol' in table 'T_Cis_CisRadyFa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRadyFa.SpolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRadyFa.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'T_Cis_CisRadyFa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRadyFa.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextKod() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRadyFa.TextKodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextKod' in table 'T_Cis_CisRadyFa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRadyFa.TextKodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agenda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRadyFa.AgendaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agenda' in table 'T_Cis_CisRadyFa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRadyFa.AgendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PopisDruh() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_CisRadyFa.PopisDruhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PopisDruh' in table 'T_Cis_CisRadyFa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_CisRadyFa.PopisDruhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_SpolocnostiRow() As T_Cis_SpolocnostiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Cis_CisRadyFa_T_Cis_Zavody")),T_Cis_SpolocnostiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Cis_CisRadyFa_T_Cis_Zavody"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_AgendyRow() As T_Cis_AgendyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Cis_CisRadyFa_T_Druh_Fa")),T_Cis_AgendyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Cis_CisRadyFa_T_Druh_Fa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRadyFa.SpolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolNull()
            Me(Me.tableT_Cis_CisRadyFa.SpolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRokNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRadyFa.RokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRokNull()
            Me(Me.tableT_Cis_CisRadyFa.RokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTextKodNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRadyFa.TextKodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTextKodNull()
            Me(Me.tableT_Cis_CisRadyFa.TextKodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAgendaNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRadyFa.AgendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAgendaNull()
            Me(Me.tableT_Cis_CisRadyFa.AgendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPopisDruhNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_CisRadyFa.PopisDruhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPopisDruhNull()
            Me(Me.tableT_Cis_CisRadyFa.PopisDruhColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Cis_DruhObjDRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_DruhObjD As T_Cis_DruhObjDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_DruhObjD = CType(Me.Table,T_Cis_DruhObjDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodDruhObjD() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_DruhObjD.KodDruhObjDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_DruhObjD.KodDruhObjDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_DruhObjD.SpolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spol' in table 'T_Cis_DruhObjD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_DruhObjD.SpolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextKod() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_DruhObjD.TextKodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextKod' in table 'T_Cis_DruhObjD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_DruhObjD.TextKodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhPopis() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_DruhObjD.DruhPopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhPopis' in table 'T_Cis_DruhObjD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_DruhObjD.DruhPopisColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
