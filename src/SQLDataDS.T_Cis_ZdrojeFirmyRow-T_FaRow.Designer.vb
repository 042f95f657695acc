Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Cis_ZdrojeFirmyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_ZdrojeFirmy As T_Cis_ZdrojeFirmyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZdrojFirmy() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_ZdrojeFirmy.ZdrojFirmyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZdrojFirmy' in table 'T_Cis_ZdrojeFirmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_ZdrojeFirmy.ZdrojFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZdrojFirmyNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_ZdrojeFirmy.ZdrojFirmyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZdrojFirmyNull()
            Me(Me.tableT_Cis_ZdrojeFirmy.ZdrojFirmyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_DatovaZostavaPlanUdrzbyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_DatovaZostavaPlanUdrzby As T_DatovaZostavaPlanUdrzbyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_DatovaZostavaPlanUdrzby = CType(Me.Table,T_DatovaZostavaPlanUdrzbyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kod() As Integer
            Get
                Return CType(Me(Me.tableT_DatovaZostavaPlanUdrzby.KodColumn),Integer)
            End Get
            Set
                Me(Me.tableT_DatovaZostavaPlanUdrzby.KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zariadenie() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_DatovaZostavaPlanUdrzby.ZariadenieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zariadenie' in table 'T_DatovaZostavaPlanUdrzby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_DatovaZostavaPlanUdrzby.ZariadenieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Udrzba() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_DatovaZostavaPlanUdrzby.UdrzbaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Udrzba' in table 'T_DatovaZostavaPlanUdrzby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_DatovaZostavaPlanUdrzby.UdrzbaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DniOdPoslednej() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_DatovaZostavaPlanUdrzby.DniOdPoslednejColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DniOdPoslednej' in table 'T_DatovaZostavaPlanUdrzby' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_DatovaZostavaPlanUdrzby.DniOdPoslednejColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanDatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_DatovaZostavaPlanUdrzby.PlanDatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanDatum' in table 'T_DatovaZostavaPlanUdrzby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_DatovaZostavaPlanUdrzby.PlanDatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VykonaneDna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_DatovaZostavaPlanUdrzby.VykonaneDnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VykonaneDna' in table 'T_DatovaZostavaPlanUdrzby' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_DatovaZostavaPlanUdrzby.VykonaneDnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DlzkaDni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_DatovaZostavaPlanUdrzby.DlzkaDniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DlzkaDni' in table 'T_DatovaZostavaPlanUdrzby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_DatovaZostavaPlanUdrzby.DlzkaDniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NaslDatUdrzby() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_DatovaZostavaPlanUdrzby.NaslDatUdrzbyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaslDatUdrzby' in table 'T_DatovaZostavaPlanUdrzby' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_DatovaZostavaPlanUdrzby.NaslDatUdrzbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZariadenieNull() As Boolean
            Return Me.IsNull(Me.tableT_DatovaZostavaPlanUdrzby.ZariadenieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZariadenieNull()
            Me(Me.tableT_DatovaZostavaPlanUdrzby.ZariadenieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUdrzbaNull() As Boolean
            Return Me.IsNull(Me.tableT_DatovaZostavaPlanUdrzby.UdrzbaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUdrzbaNull()
            Me(Me.tableT_DatovaZostavaPlanUdrzby.UdrzbaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDniOdPoslednejNull() As Boolean
            Return Me.IsNull(Me.tableT_DatovaZostavaPlanUdrzby.DniOdPoslednejColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDniOdPoslednejNull()
            Me(Me.tableT_DatovaZostavaPlanUdrzby.DniOdPoslednejColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanDatumNull() As Boolean
            Return Me.IsNull(Me.tableT_DatovaZostavaPlanUdrzby.PlanDatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanDatumNull()
            Me(Me.tableT_DatovaZostavaPlanUdrzby.PlanDatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVykonaneDnaNull() As Boolean
            Return Me.IsNull(Me.tableT_DatovaZostavaPlanUdrzby.VykonaneDnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVykonaneDnaNull()
            Me(Me.tableT_DatovaZostavaPlanUdrzby.VykonaneDnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDlzkaDniNull() As Boolean
            Return Me.IsNull(Me.tableT_DatovaZostavaPlanUdrzby.DlzkaDniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDlzkaDniNull()
            Me(Me.tableT_DatovaZostavaPlanUdrzby.DlzkaDniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaslDatUdrzbyNull() As Boolean
            Return Me.IsNull(Me.tableT_DatovaZostavaPlanUdrzby.NaslDatUdrzbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaslDatUdrzbyNull()
            Me(Me.tableT_DatovaZostavaPlanUdrzby.NaslDatUdrzbyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_FaRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Fa As T_FaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Fa = CType(Me.Table,T_FaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodFa() As Long
            Get
                Return CType(Me(Me.tableT_Fa.KodFaColumn),Long)
            End Get
            Set
                Me(Me.tableT_Fa.KodFaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloZak() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.CisloZakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloZak' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.CisloZakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.CisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cislo' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.CisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VarSym() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.VarSymColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VarSym' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.VarSymColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stext() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.StextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stext' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.StextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatUcP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.DatUcPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatUcP' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.DatUcPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatSplat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.DatSplatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSplat' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.DatSplatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatStorn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.DatStornColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatStorn' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.DatStornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatLikv() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.DatLikvColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatLikv' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.DatLikvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatZdPln() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.DatZdPlnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatZdPln' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.DatZdPlnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.Kc0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc0' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.Kc0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.Kc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc1' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.Kc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.KcDPH1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH1' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.KcDPH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.Kc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc2' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.Kc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.KcDPH2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH2' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.KcDPH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.Kc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc3' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.Kc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.KcDPH3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH3' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.KcDPH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcZaloha() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Fa.KcZalohaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcZaloha' in table 'T_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Fa.KcZalohaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
