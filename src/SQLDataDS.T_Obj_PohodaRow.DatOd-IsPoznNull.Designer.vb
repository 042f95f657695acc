Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Obj_PohodaRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Obj_Pohoda As T_Obj_PohodaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatOd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.DatOdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOd' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.DatOdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.DatDoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDo' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.DatDoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.DatDodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDod' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.DatDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefAD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.RefADColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefAD' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.RefADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firma' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatStorn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.DatStornColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatStorn' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.DatStornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdoklad() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.PdokladColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pdoklad' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.PdokladColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.PoznColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.PoznColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.Pozn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn2' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.Pozn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.Kc0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc0' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.Kc0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.Kc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc1' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.Kc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.KcDPH1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH1' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.KcDPH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.Kc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc2' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.Kc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.KcDPH2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH2' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.KcDPH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.Kc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc3' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.Kc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.KcDPH3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH3' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.KcDPH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vyrizeno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.VyrizenoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vyrizeno' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.VyrizenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BDodano() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.BDodanoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDodano' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.BDodanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatSave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.DatSaveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSave' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.DatSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.SpoluBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluBezDPH' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.SpoluBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluDph() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.SpoluDphColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluDph' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.SpoluDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluSDph() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.SpoluSDphColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluSDph' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.SpoluSDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPrHMZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.VPrHMZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPrHMZ' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.VPrHMZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPrMJ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.VPrMJColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPrMJ' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.VPrMJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RokPohoda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj_Pohoda.RokPohodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RokPohoda' in table 'T_Obj_Pohoda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj_Pohoda.RokPohodaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.SpolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolNull()
            Me(Me.tableT_Obj_Pohoda.SpolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableT_Obj_Pohoda.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRelTPObjNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.RelTPObjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRelTPObjNull()
            Me(Me.tableT_Obj_Pohoda.RelTPObjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloZakNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.CisloZakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloZakNull()
            Me(Me.tableT_Obj_Pohoda.CisloZakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.CisloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloNull()
            Me(Me.tableT_Obj_Pohoda.CisloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTextNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.STextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTextNull()
            Me(Me.tableT_Obj_Pohoda.STextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumNull()
            Me(Me.tableT_Obj_Pohoda.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatOdNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.DatOdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatOdNull()
            Me(Me.tableT_Obj_Pohoda.DatOdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatDoNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.DatDoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatDoNull()
            Me(Me.tableT_Obj_Pohoda.DatDoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatDodNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.DatDodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatDodNull()
            Me(Me.tableT_Obj_Pohoda.DatDodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRefADNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.RefADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRefADNull()
            Me(Me.tableT_Obj_Pohoda.RefADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFirmaNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.FirmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFirmaNull()
            Me(Me.tableT_Obj_Pohoda.FirmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatStornNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.DatStornColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatStornNull()
            Me(Me.tableT_Obj_Pohoda.DatStornColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPdokladNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.PdokladColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPdokladNull()
            Me(Me.tableT_Obj_Pohoda.PdokladColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj_Pohoda.PoznColumn)
        End Function
        
    End Class
    
End Class
