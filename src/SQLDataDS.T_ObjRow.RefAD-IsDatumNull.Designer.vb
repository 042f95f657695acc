Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ObjRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefAD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.RefADColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefAD' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.RefADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firma' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatStorn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatStornColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatStorn' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatStornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdoklad() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.PdokladColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pdoklad' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.PdokladColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.PoznColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.PoznColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.Pozn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn2' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.Pozn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.Kc0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc0' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.Kc0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.Kc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc1' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.Kc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.KcDPH1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH1' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.KcDPH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.Kc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc2' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.Kc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.KcDPH2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH2' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.KcDPH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.Kc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc3' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.Kc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.KcDPH3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH3' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.KcDPH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vyrizeno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.VyrizenoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vyrizeno' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.VyrizenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BDodano() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.BDodanoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDodano' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.BDodanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatSave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatSaveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSave' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.SpoluBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluBezDPH' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.SpoluBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluDph() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.SpoluDphColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluDph' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.SpoluDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluSDph() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.SpoluSDphColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluSDph' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.SpoluSDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPrHMZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.VPrHMZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPrHMZ' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.VPrHMZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPrMJ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.VPrMJColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPrMJ' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.VPrMJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RokPohoda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.RokPohodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RokPohoda' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.RokPohodaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloZakTPV() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.CisloZakTPVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloZakTPV' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.CisloZakTPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokMes() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatumRokMesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokMes' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatumRokMesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRok() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatumRokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRok' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatumRokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokTyzd() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatumRokTyzdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokTyzd' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatumRokTyzdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.DatumRokQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokQ' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.DatumRokQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.MesiacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesiac' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pocet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.PocetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pocet' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.PocetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OjbDAga() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.OjbDAgaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OjbDAga' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.OjbDAgaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjVnaAGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Obj.ObjVnaAGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObjVnaAGA' in table 'T_Obj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Obj.ObjVnaAGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_DruhObjDRow() As T_Cis_DruhObjDRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Obj_T_Cis_DruhObjD")),T_Cis_DruhObjDRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Obj_T_Cis_DruhObjD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj.SpolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolNull()
            Me(Me.tableT_Obj.SpolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableT_Obj.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDruhObjNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj.DruhObjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDruhObjNull()
            Me(Me.tableT_Obj.DruhObjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRelTPObjNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj.RelTPObjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRelTPObjNull()
            Me(Me.tableT_Obj.RelTPObjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloZakNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj.CisloZakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloZakNull()
            Me(Me.tableT_Obj.CisloZakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj.CisloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloNull()
            Me(Me.tableT_Obj.CisloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTextNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj.STextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTextNull()
            Me(Me.tableT_Obj.STextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableT_Obj.DatumColumn)
        End Function
        
    End Class
    
End Class
