Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MachineStateRow
        Inherits Global.System.Data.DataRow
        
        Private tableMachineState As MachineStateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Specifikovaný_stav_stroje_v__() As String
            Get
                Try 
                    Return CType(Me(Me.tableMachineState.Specifikovaný_stav_stroje_v__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Specifikovaný_stav_stroje_v__' in table 'MachineState' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMachineState.Specifikovaný_stav_stroje_v__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trvání_specifikovaného_stavu() As String
            Get
                Try 
                    Return CType(Me(Me.tableMachineState.Trvání_specifikovaného_stavuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trvání_specifikovaného_stavu' in table 'MachineState' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMachineState.Trvání_specifikovaného_stavuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property column_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableMachineState.column_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'column_12' in table 'MachineState' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMachineState.column_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpecifikovaný_stavNull() As Boolean
            Return Me.IsNull(Me.tableMachineState.Specifikovaný_stavColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpecifikovaný_stavNull()
            Me(Me.tableMachineState.Specifikovaný_stavColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpecifikovaný_stav_stroje_v__Null() As Boolean
            Return Me.IsNull(Me.tableMachineState.Specifikovaný_stav_stroje_v__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpecifikovaný_stav_stroje_v__Null()
            Me(Me.tableMachineState.Specifikovaný_stav_stroje_v__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTrvání_specifikovaného_stavuNull() As Boolean
            Return Me.IsNull(Me.tableMachineState.Trvání_specifikovaného_stavuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTrvání_specifikovaného_stavuNull()
            Me(Me.tableMachineState.Trvání_specifikovaného_stavuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscolumn_12Null() As Boolean
            Return Me.IsNull(Me.tableMachineState.column_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcolumn_12Null()
            Me(Me.tableMachineState.column_12Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MachineState_052023Row
        Inherits Global.System.Data.DataRow
        
        Private tableMachineState_052023 As MachineState_052023DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMachineState_052023 = CType(Me.Table,MachineState_052023DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Čas_od() As Date
            Get
                Return CType(Me(Me.tableMachineState_052023.Čas_odColumn),Date)
            End Get
            Set
                Me(Me.tableMachineState_052023.Čas_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Čas_do() As Date
            Get
                Return CType(Me(Me.tableMachineState_052023.Čas_doColumn),Date)
            End Get
            Set
                Me(Me.tableMachineState_052023.Čas_doColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Název_stroje() As String
            Get
                Return CType(Me(Me.tableMachineState_052023.Název_strojeColumn),String)
            End Get
            Set
                Me(Me.tableMachineState_052023.Název_strojeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dostupnost() As String
            Get
                Return CType(Me(Me.tableMachineState_052023.DostupnostColumn),String)
            End Get
            Set
                Me(Me.tableMachineState_052023.DostupnostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stupeň_využití() As String
            Get
                Return CType(Me(Me.tableMachineState_052023.Stupeň_využitíColumn),String)
            End Get
            Set
                Me(Me.tableMachineState_052023.Stupeň_využitíColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stav_stroje() As String
            Get
                Return CType(Me(Me.tableMachineState_052023.Stav_strojeColumn),String)
            End Get
            Set
                Me(Me.tableMachineState_052023.Stav_strojeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stav_stroje__() As String
            Get
                Return CType(Me(Me.tableMachineState_052023.Stav_stroje__Column),String)
            End Get
            Set
                Me(Me.tableMachineState_052023.Stav_stroje__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trvání_stavu() As String
            Get
                Return CType(Me(Me.tableMachineState_052023.Trvání_stavuColumn),String)
            End Get
            Set
                Me(Me.tableMachineState_052023.Trvání_stavuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Specifikovaný_stav() As String
            Get
                Try 
                    Return CType(Me(Me.tableMachineState_052023.Specifikovaný_stavColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Specifikovaný_stav' in table 'MachineState 052023' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMachineState_052023.Specifikovaný_stavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Specifikovaný_stav_stroje_v__() As String
            Get
                Try 
                    Return CType(Me(Me.tableMachineState_052023.Specifikovaný_stav_stroje_v__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Specifikovaný_stav_stroje_v__' in table 'MachineState 05202"& _ 
                            "3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMachineState_052023.Specifikovaný_stav_stroje_v__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trvání_specifikovaného_stavu() As String
            Get
                Try 
                    Return CType(Me(Me.tableMachineState_052023.Trvání_specifikovaného_stavuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trvání_specifikovaného_stavu' in table 'MachineState 0520"& _ 
                            "23' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMachineState_052023.Trvání_specifikovaného_stavuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property column_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableMachineState_052023.column_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'column_12' in table 'MachineState 052023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMachineState_052023.column_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpecifikovaný_stavNull() As Boolean
            Return Me.IsNull(Me.tableMachineState_052023.Specifikovaný_stavColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpecifikovaný_stavNull()
            Me(Me.tableMachineState_052023.Specifikovaný_stavColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpecifikovaný_stav_stroje_v__Null() As Boolean
            Return Me.IsNull(Me.tableMachineState_052023.Specifikovaný_stav_stroje_v__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpecifikovaný_stav_stroje_v__Null()
            Me(Me.tableMachineState_052023.Specifikovaný_stav_stroje_v__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTrvání_specifikovaného_stavuNull() As Boolean
            Return Me.IsNull(Me.tableMachineState_052023.Trvání_specifikovaného_stavuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTrvání_specifikovaného_stavuNull()
            Me(Me.tableMachineState_052023.Trvání_specifikovaného_stavuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscolumn_12Null() As Boolean
            Return Me.IsNull(Me.tableMachineState_052023.column_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcolumn_12Null()
            Me(Me.tableMachineState_052023.column_12Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class nemecky_hovoriaceRow
        Inherits Global.System.Data.DataRow
        
        Private tablenemecky_hovoriace As nemecky_hovoriaceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenemecky_hovoriace = CType(Me.Table,nemecky_hovoriaceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tablenemecky_hovoriace.EmailColumn),String)
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Main_contact_owner() As String
            Get
                Return CType(Me(Me.tablenemecky_hovoriace.Main_contact_ownerColumn),String)
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.Main_contact_ownerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tablenemecky_hovoriace.StateColumn),String)
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Opted_out() As Boolean
            Get
                Return CType(Me(Me.tablenemecky_hovoriace.Opted_outColumn),Boolean)
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.Opted_outColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Opted_out_phone() As Boolean
            Get
                Return CType(Me(Me.tablenemecky_hovoriace.Opted_out_phoneColumn),Boolean)
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.Opted_out_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                Return CType(Me(Me.tablenemecky_hovoriace.DeletedColumn),Boolean)
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invalid() As Boolean
            Get
                Return CType(Me(Me.tablenemecky_hovoriace.InvalidColumn),Boolean)
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.InvalidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Street() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.StreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Street' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.StreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZIP' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Province() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.ProvinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Province' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.ProvinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Score() As String
            Get
                Return CType(Me(Me.tablenemecky_hovoriace.ScoreColumn),String)
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.ScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Birthday() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.BirthdayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birthday' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.BirthdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Last_opt_in() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.Last_opt_inColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_opt_in' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.Last_opt_inColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Last_opt_out() As Date
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.Last_opt_outColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_opt_out' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.Last_opt_outColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property External_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablenemecky_hovoriace.External_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'External_ID' in table 'nemecky hovoriace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenemecky_hovoriace.External_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
