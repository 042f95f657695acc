Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_OperacieRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostupCasNNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PostupCasNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostupCasNNull()
            Me(Me.tableV_Operacie.PostupCasNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostupCasSNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PostupCasSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostupCasSNull()
            Me(Me.tableV_Operacie.PostupCasSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostupRozNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PostupRozColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostupRozNull()
            Me(Me.tableV_Operacie.PostupRozColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostupHotNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PostupHotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostupHotNull()
            Me(Me.tableV_Operacie.PostupHotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostupKshNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PostupKshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostupKshNull()
            Me(Me.tableV_Operacie.PostupKshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazUcetNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PrikazUcetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazUcetNull()
            Me(Me.tableV_Operacie.PrikazUcetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazTerminNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PrikazTerminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazTerminNull()
            Me(Me.tableV_Operacie.PrikazTerminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazDatVNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PrikazDatVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazDatVNull()
            Me(Me.tableV_Operacie.PrikazDatVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazDatKNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PrikazDatKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazDatKNull()
            Me(Me.tableV_Operacie.PrikazDatKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazSchvNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PrikazSchvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazSchvNull()
            Me(Me.tableV_Operacie.PrikazSchvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazHodNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PrikazHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazHodNull()
            Me(Me.tableV_Operacie.PrikazHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazHodsNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PrikazHodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazHodsNull()
            Me(Me.tableV_Operacie.PrikazHodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazRozNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PrikazRozColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazRozNull()
            Me(Me.tableV_Operacie.PrikazRozColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazPopNull() As Boolean
            Return Me.IsNull(Me.tableV_Operacie.PrikazPopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazPopNull()
            Me(Me.tableV_Operacie.PrikazPopColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_OperacieOdpisRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_OperacieOdpis As V_OperacieOdpisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_OperacieOdpis = CType(Me.Table,V_OperacieOdpisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KODOdpisOper() As Integer
            Get
                Return CType(Me(Me.tableV_OperacieOdpis.KODOdpisOperColumn),Integer)
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.KODOdpisOperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prikaz() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.PrikazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prikaz' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.PrikazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.IpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ip' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.IpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Co() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.CoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Co' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.CoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.PrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pr' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.PrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prac() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.PracColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prac' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.PracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.TtsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tts' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.TtsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.CasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cas' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.CasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kss() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.KssColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kss' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.KssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kdy() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.KdyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kdy' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.KdyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kon() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.KonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.KonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mzda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.MzdaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mzda' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.MzdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Por() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.PorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.PorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.CisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cislo' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.CisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oper_Naz() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.Oper_NazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oper_Naz' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.Oper_NazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oper_Ukon() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.Oper_UkonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oper_Ukon' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.Oper_UkonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oper_Pozn() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.Oper_PoznColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oper_Pozn' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.Oper_PoznColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oper_CasN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.Oper_CasNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oper_CasN' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.Oper_CasNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oper_MzdyN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.Oper_MzdyNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oper_MzdyN' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.Oper_MzdyNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oper_CasS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.Oper_CasSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oper_CasS' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.Oper_CasSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oper_MzdyS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.Oper_MzdySColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oper_MzdyS' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.Oper_MzdySColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Post_Naz() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.Post_NazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Post_Naz' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.Post_NazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oper_pr() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.Oper_prColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oper_pr' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.Oper_prColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdyMesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.KdyMesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdyMesiac' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.KdyMesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdyRok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_OperacieOdpis.KdyRokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdyRok' in table 'V_OperacieOdpis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_OperacieOdpis.KdyRokColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
