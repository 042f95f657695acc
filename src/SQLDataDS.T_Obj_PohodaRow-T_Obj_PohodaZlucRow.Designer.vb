Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Obj_PohodaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznNull()
            Me(Me.tableT_Obj_Pohoda.PoznColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPozn2Null() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.Pozn2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPozn2Null()
            Me(Me.tableT_Obj_Pohoda.Pozn2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKc0Null() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.Kc0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKc0Null()
            Me(Me.tableT_Obj_Pohoda.Kc0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKc1Null() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.Kc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKc1Null()
            Me(Me.tableT_Obj_Pohoda.Kc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKcDPH1Null() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.KcDPH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKcDPH1Null()
            Me(Me.tableT_Obj_Pohoda.KcDPH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKc2Null() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.Kc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKc2Null()
            Me(Me.tableT_Obj_Pohoda.Kc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKcDPH2Null() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.KcDPH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKcDPH2Null()
            Me(Me.tableT_Obj_Pohoda.KcDPH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKc3Null() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.Kc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKc3Null()
            Me(Me.tableT_Obj_Pohoda.Kc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKcDPH3Null() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.KcDPH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKcDPH3Null()
            Me(Me.tableT_Obj_Pohoda.KcDPH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVyrizenoNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.VyrizenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVyrizenoNull()
            Me(Me.tableT_Obj_Pohoda.VyrizenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBDodanoNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.BDodanoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBDodanoNull()
            Me(Me.tableT_Obj_Pohoda.BDodanoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatSaveNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.DatSaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatSaveNull()
            Me(Me.tableT_Obj_Pohoda.DatSaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpoluBezDPHNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.SpoluBezDPHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpoluBezDPHNull()
            Me(Me.tableT_Obj_Pohoda.SpoluBezDPHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpoluDphNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.SpoluDphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpoluDphNull()
            Me(Me.tableT_Obj_Pohoda.SpoluDphColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpoluSDphNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.SpoluSDphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpoluSDphNull()
            Me(Me.tableT_Obj_Pohoda.SpoluSDphColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVPrHMZNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.VPrHMZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVPrHMZNull()
            Me(Me.tableT_Obj_Pohoda.VPrHMZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVPrMJNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.VPrMJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVPrMJNull()
            Me(Me.tableT_Obj_Pohoda.VPrMJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRokPohodaNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.RokPohodaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRokPohodaNull()
            Me(Me.tableT_Obj_Pohoda.RokPohodaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Obj_PohodaZlucRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Obj_PohodaZluc As T_Obj_PohodaZlucDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Obj_PohodaZluc = CType(Me.Table,T_Obj_PohodaZlucDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodObj() As Long
            Get
                Return CType(Me(Me.tableT_Obj_PohodaZluc.KodObjColumn),Long)
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.KodObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.SpolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spol' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.SpolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RelTPObj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.RelTPObjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelTPObj' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.RelTPObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhObj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.DruhObjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhObj' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.DruhObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloZak() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.CisloZakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloZak' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.CisloZakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.CisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cislo' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.CisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SText() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.STextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SText' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.STextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatOd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.DatOdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOd' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.DatOdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.DatDoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDo' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.DatDoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.DatDodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDod' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.DatDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefAD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.RefADColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefAD' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.RefADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firma' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatStorn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.DatStornColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatStorn' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.DatStornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdoklad() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.PdokladColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pdoklad' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.PdokladColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.PoznColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.PoznColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.Pozn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn2' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.Pozn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.Kc0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc0' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.Kc0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.Kc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc1' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.Kc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.KcDPH1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH1' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.KcDPH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_PohodaZluc.Kc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc2' in table 'T_Obj_PohodaZluc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_PohodaZluc.Kc2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
