Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _1_9_2022___31_12_2022Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_12() As Decimal
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 12' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column_13() As String
            Get
                Try 
                    Return CType(Me(Me._table1_9_2022___31_12_2022.Column_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column 13' in table '1.9.2022 - 31.12.2022' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table1_9_2022___31_12_2022.Column_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_0Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_0Null()
            Me(Me._table1_9_2022___31_12_2022.Column_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_1Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_1Null()
            Me(Me._table1_9_2022___31_12_2022.Column_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_2Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_2Null()
            Me(Me._table1_9_2022___31_12_2022.Column_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_3Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_3Null()
            Me(Me._table1_9_2022___31_12_2022.Column_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_4Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_4Null()
            Me(Me._table1_9_2022___31_12_2022.Column_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_5Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_5Null()
            Me(Me._table1_9_2022___31_12_2022.Column_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_6Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_6Null()
            Me(Me._table1_9_2022___31_12_2022.Column_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_7Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_7Null()
            Me(Me._table1_9_2022___31_12_2022.Column_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_8Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_8Null()
            Me(Me._table1_9_2022___31_12_2022.Column_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_9Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_9Null()
            Me(Me._table1_9_2022___31_12_2022.Column_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_10Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_10Null()
            Me(Me._table1_9_2022___31_12_2022.Column_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_11Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_11Null()
            Me(Me._table1_9_2022___31_12_2022.Column_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_12Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_12Null()
            Me(Me._table1_9_2022___31_12_2022.Column_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumn_13Null() As Boolean
            Return Me.IsNull(Me._table1_9_2022___31_12_2022.Column_13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumn_13Null()
            Me(Me._table1_9_2022___31_12_2022.Column_13Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class __ZALSANIX_l_Architekti_l_Brno__Row
        Inherits Global.System.Data.DataRow
        
        Private _table_ZALSANIX_l_Architekti_l_Brno__ As __ZALSANIX_l_Architekti_l_Brno__DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table_ZALSANIX_l_Architekti_l_Brno__ = CType(Me.Table,__ZALSANIX_l_Architekti_l_Brno__DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F1() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F2() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F3() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F3' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F5() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F5' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F6() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F6' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F7() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F7' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F8() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F8' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F9() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F9' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F10() As Double
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F10' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F11() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F11' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F12() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F12' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F13() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F13' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F14() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F14' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F15() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F15' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F16() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F16' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F17() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F17' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F18() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F18' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F19() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F19' in table ''ZALSANIX l Architekti l Brno$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF1Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Brno__.F1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF1Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF2Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Brno__.F2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF2Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF3Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Brno__.F3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF3Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Brno__.F4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Brno__.F4Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
