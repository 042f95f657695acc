Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class __ZALSANIX_l_Architekti_l_Ostrava__Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF6Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF6Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF7Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF7Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF8Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF8Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF9Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF9Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF10Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF10Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF11Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF11Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF12Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF12Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF13Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF13Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF14Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF14Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF15Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF15Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF16Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF16Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF17Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF17Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF18Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF18Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF19Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF19Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Ostrava__.F19Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class __ZALSANIX_l_Architekti_l_Praha__Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table_ZALSANIX_l_Architekti_l_Praha__ = CType(Me.Table,__ZALSANIX_l_Architekti_l_Praha__DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F1() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F2() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F3() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F3' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F5() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F5' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F6() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F6' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F7() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F7' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F8() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F8' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F9() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F9' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F10() As Double
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F10' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F11() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F11' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F12() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F12' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F13() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F13' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F14() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F14' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F15() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F15' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F16() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F16' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F17() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F17' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F18() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F18' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F19() As String
            Get
                Try 
                    Return CType(Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F19' in table ''ZALSANIX l Architekti l Praha$'' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF1Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Praha__.F1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF1Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF2Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Praha__.F2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF2Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF3Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Praha__.F3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF3Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Praha__.F4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF5Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Praha__.F5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF5Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF6Null() As Boolean
            Return Me.IsNull(Me._table_ZALSANIX_l_Architekti_l_Praha__.F6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF6Null()
            Me(Me._table_ZALSANIX_l_Architekti_l_Praha__.F6Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
