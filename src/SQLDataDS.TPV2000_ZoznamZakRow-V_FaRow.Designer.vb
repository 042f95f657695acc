Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TPV2000_ZoznamZakRow
        Inherits Global.System.Data.DataRow
        
        Private tableTPV2000_ZoznamZak As TPV2000_ZoznamZakDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnazev_partneraNull()
            Me(Me.tableTPV2000_ZoznamZak.nazev_partneraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istermin_zakazkyNull() As Boolean
            Return Me.IsNull(Me.tableTPV2000_ZoznamZak.termin_zakazkyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settermin_zakazkyNull()
            Me(Me.tableTPV2000_ZoznamZak.termin_zakazkyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class V_160_TempRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_160_Temp As V_160_TempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_160_Temp = CType(Me.Table,V_160_TempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kdy() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_160_Temp.KdyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kdy' in table 'V_160_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_160_Temp.KdyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_160_Temp.CasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cas' in table 'V_160_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_160_Temp.CasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKdyNull() As Boolean
            Return Me.IsNull(Me.tableV_160_Temp.KdyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKdyNull()
            Me(Me.tableV_160_Temp.KdyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCasNull() As Boolean
            Return Me.IsNull(Me.tableV_160_Temp.CasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCasNull()
            Me(Me.tableV_160_Temp.CasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_FaRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Fa As V_FaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_Fa = CType(Me.Table,V_FaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodFa() As Long
            Get
                Return CType(Me(Me.tableV_Fa.KodFaColumn),Long)
            End Get
            Set
                Me(Me.tableV_Fa.KodFaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloZak() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.CisloZakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloZak' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.CisloZakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.CisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cislo' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.CisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VarSym() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.VarSymColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VarSym' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.VarSymColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stext() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.StextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stext' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.StextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatUcP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.DatUcPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatUcP' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.DatUcPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatSplat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.DatSplatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSplat' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.DatSplatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatStorn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.DatStornColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatStorn' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.DatStornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatLikv() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.DatLikvColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatLikv' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.DatLikvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatZdPln() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.DatZdPlnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatZdPln' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.DatZdPlnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.Kc0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc0' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.Kc0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.Kc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc1' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.Kc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.KcDPH1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH1' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.KcDPH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.Kc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc2' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.Kc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.KcDPH2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH2' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.KcDPH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.Kc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc3' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.Kc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.KcDPH3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH3' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.KcDPH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcZaloha() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.KcZalohaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcZaloha' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.KcZalohaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcCelkem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.KcCelkemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcCelkem' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.KcCelkemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcLikv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.KcLikvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcLikv' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.KcLikvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloObj() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.CisloObjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloObj' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.CisloObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefAD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.RefADColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefAD' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.RefADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefADDod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.RefADDodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefADDod' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.RefADDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firma' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatCreate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.DatCreateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCreate' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.DatCreateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatSave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.DatSaveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSave' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.DatSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.PoznColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.PoznColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhAgendy() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.DruhAgendyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhAgendy' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.DruhAgendyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agenda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.AgendaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agenda' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.AgendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.SpoluBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluBezDPH' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.SpoluBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluDph() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Fa.SpoluDphColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluDph' in table 'V_Fa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Fa.SpoluDphColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
