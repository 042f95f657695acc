Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_OperacieOdpis_2017Row
        Inherits Global.System.Data.DataRow
        
        Private tableT_OperacieOdpis_2017 As T_OperacieOdpis_2017DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_OperacieOdpis_2017 = CType(Me.Table,T_OperacieOdpis_2017DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KODOdpisOper() As Integer
            Get
                Return CType(Me(Me.tableT_OperacieOdpis_2017.KODOdpisOperColumn),Integer)
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.KODOdpisOperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prikaz() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.PrikazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prikaz' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.PrikazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.IpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ip' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.IpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Co() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.CoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Co' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.CoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.PrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pr' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.PrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prac() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.PracColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prac' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.PracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.TtsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tts' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.TtsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.CasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cas' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.CasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kss() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.KssColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kss' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.KssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kdy() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.KdyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kdy' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.KdyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kon() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.KonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.KonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mzda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.MzdaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mzda' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.MzdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Por() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.PorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.PorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.CisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cislo' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.CisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Program() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.ProgramColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Program' in table 'T_OperacieOdpis_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.ProgramColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPrac_TPV2000() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_OperacieOdpis_2017.KodPrac_TPV2000Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPrac_TPV2000' in table 'T_OperacieOdpis_2017' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_OperacieOdpis_2017.KodPrac_TPV2000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.PrikazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazNull()
            Me(Me.tableT_OperacieOdpis_2017.PrikazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIpNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.IpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIpNull()
            Me(Me.tableT_OperacieOdpis_2017.IpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.CoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoNull()
            Me(Me.tableT_OperacieOdpis_2017.CoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.PrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrNull()
            Me(Me.tableT_OperacieOdpis_2017.PrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.PracColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracNull()
            Me(Me.tableT_OperacieOdpis_2017.PracColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTtsNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.TtsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTtsNull()
            Me(Me.tableT_OperacieOdpis_2017.TtsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCasNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.CasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCasNull()
            Me(Me.tableT_OperacieOdpis_2017.CasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKssNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.KssColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKssNull()
            Me(Me.tableT_OperacieOdpis_2017.KssColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKdyNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.KdyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKdyNull()
            Me(Me.tableT_OperacieOdpis_2017.KdyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKonNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.KonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKonNull()
            Me(Me.tableT_OperacieOdpis_2017.KonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMzdaNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.MzdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMzdaNull()
            Me(Me.tableT_OperacieOdpis_2017.MzdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPorNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.PorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPorNull()
            Me(Me.tableT_OperacieOdpis_2017.PorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.CisloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloNull()
            Me(Me.tableT_OperacieOdpis_2017.CisloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProgramNull() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.ProgramColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProgramNull()
            Me(Me.tableT_OperacieOdpis_2017.ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodPrac_TPV2000Null() As Boolean
            Return Me.IsNull(Me.tableT_OperacieOdpis_2017.KodPrac_TPV2000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodPrac_TPV2000Null()
            Me(Me.tableT_OperacieOdpis_2017.KodPrac_TPV2000Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_PostupyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Postupy As T_PostupyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Postupy = CType(Me.Table,T_PostupyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPostup() As Integer
            Get
                Return CType(Me(Me.tableT_Postupy.KodPostupColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Postupy.KodPostupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prikaz() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Postupy.prikazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prikaz' in table 'T_Postupy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Postupy.prikazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Postupy.ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ip' in table 'T_Postupy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Postupy.ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ks() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Postupy.ksColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ks' in table 'T_Postupy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Postupy.ksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property naz() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Postupy.nazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naz' in table 'T_Postupy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Postupy.nazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cv() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Postupy.cvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cv' in table 'T_Postupy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Postupy.cvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property casn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Postupy.casnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'casn' in table 'T_Postupy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Postupy.casnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Postupy.cassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cass' in table 'T_Postupy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Postupy.cassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mzdyn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Postupy.mzdynColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mzdyn' in table 'T_Postupy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Postupy.mzdynColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
