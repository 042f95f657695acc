Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_PrikazyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Prikazy As T_PrikazyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPopNull()
            Me(Me.tableT_Prikazy.PopColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Prikazy_2017Row
        Inherits Global.System.Data.DataRow
        
        Private tableT_Prikazy_2017 As T_Prikazy_2017DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Prikazy_2017 = CType(Me.Table,T_Prikazy_2017DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPrikaz() As Integer
            Get
                Return CType(Me(Me.tableT_Prikazy_2017.KodPrikazColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.KodPrikazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prikaz() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.PrikazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prikaz' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.PrikazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ucet() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.UcetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ucet' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.UcetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Termin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.TerminColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Termin' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.TerminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatV() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.DatVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatV' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.DatVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatK() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.DatKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatK' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.DatKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Schv() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.SchvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schv' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.SchvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.HodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hod' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.HodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MzdyN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.MzdyNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MzdyN' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.MzdyNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hods() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.HodsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hods' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.HodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MzdyS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.MzdySColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MzdyS' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.MzdySColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Roz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.RozColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Roz' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.RozColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CenaM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.CenaMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CenaM' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.CenaMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pop() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prikazy_2017.PopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pop' in table 'T_Prikazy_2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prikazy_2017.PopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.PrikazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazNull()
            Me(Me.tableT_Prikazy_2017.PrikazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUcetNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.UcetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUcetNull()
            Me(Me.tableT_Prikazy_2017.UcetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTerminNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.TerminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTerminNull()
            Me(Me.tableT_Prikazy_2017.TerminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatVNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.DatVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatVNull()
            Me(Me.tableT_Prikazy_2017.DatVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatKNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.DatKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatKNull()
            Me(Me.tableT_Prikazy_2017.DatKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSchvNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.SchvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSchvNull()
            Me(Me.tableT_Prikazy_2017.SchvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHodNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.HodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHodNull()
            Me(Me.tableT_Prikazy_2017.HodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMzdyNNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.MzdyNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMzdyNNull()
            Me(Me.tableT_Prikazy_2017.MzdyNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHodsNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.HodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHodsNull()
            Me(Me.tableT_Prikazy_2017.HodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMzdySNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.MzdySColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMzdySNull()
            Me(Me.tableT_Prikazy_2017.MzdySColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRozNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.RozColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRozNull()
            Me(Me.tableT_Prikazy_2017.RozColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCenaMNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.CenaMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCenaMNull()
            Me(Me.tableT_Prikazy_2017.CenaMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPopNull() As Boolean
            Return Me.IsNull(Me.tableT_Prikazy_2017.PopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPopNull()
            Me(Me.tableT_Prikazy_2017.PopColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_SuboryRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Subory As T_SuboryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Subory = CType(Me.Table,T_SuboryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSubor() As Integer
            Get
                Return CType(Me(Me.tableT_Subory.KodSuborColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Subory.KodSuborColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodModul() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Subory.KodModulColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodModul' in table 'T_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Subory.KodModulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodTypSubor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Subory.KodTypSuborColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodTypSubor' in table 'T_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Subory.KodTypSuborColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodKontakt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Subory.KodKontaktColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodKontakt' in table 'T_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Subory.KodKontaktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodFirmy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Subory.KodFirmyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodFirmy' in table 'T_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Subory.KodFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Popis() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Subory.PopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Popis' in table 'T_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Subory.PopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cesta() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Subory.CestaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cesta' in table 'T_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Subory.CestaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NazovSuboru() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Subory.NazovSuboruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazovSuboru' in table 'T_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Subory.NazovSuboruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vyt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Subory.VytColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vyt' in table 'T_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Subory.VytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatVyt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Subory.DatVytColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatVyt' in table 'T_Subory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Subory.DatVytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_TypSuborRow() As T_Cis_TypSuborRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Subory_T_Cis_TypSubor")),T_Cis_TypSuborRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Subory_T_Cis_TypSubor"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_FirmyRow() As T_FirmyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Subory_T_Firmy")),T_FirmyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Subory_T_Firmy"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Firmy_KontaktyRow() As T_Firmy_KontaktyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Subory_T_Firmy_Kontakty")),T_Firmy_KontaktyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Subory_T_Firmy_Kontakty"))
            End Set
        End Property
    End Class
    
End Class
