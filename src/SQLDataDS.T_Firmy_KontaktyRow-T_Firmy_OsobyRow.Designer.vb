Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Firmy_KontaktyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_SuboryRows() As T_SuboryRow()
            If (Me.Table.ChildRelations("FK_T_Subory_T_Firmy_Kontakty") Is Nothing) Then
                Return New T_SuboryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Subory_T_Firmy_Kontakty")),T_SuboryRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Firmy_OsobyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Firmy_Osoby As T_Firmy_OsobyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Firmy_Osoby = CType(Me.Table,T_Firmy_OsobyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KODosoby() As Integer
            Get
                Return CType(Me(Me.tableT_Firmy_Osoby.KODosobyColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.KODosobyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KODfirmy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.KODfirmyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KODfirmy' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.KODfirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodTitulPred() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.KodTitulPredColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodTitulPred' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.KodTitulPredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodTitulZa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.KodTitulZaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodTitulZa' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.KodTitulZaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Meno() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.MenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Meno' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.MenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Priezvisko() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.PriezviskoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priezvisko' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.PriezviskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlneMeno() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.PlneMenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlneMeno' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.PlneMenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlneMenoMF() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.PlneMenoMFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlneMenoMF' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.PlneMenoMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.FunkciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funkcia' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.FunkciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.PoznamkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.PoznamkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KODosl() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.KODoslColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KODosl' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.KODoslColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.MobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mobil' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.MobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Skype() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.SkypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skype' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.SkypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vymazane() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.VymazaneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vymazane' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.VymazaneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodVymazal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.KodVymazalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodVymazal' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.KodVymazalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VymazaneDna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.VymazaneDnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VymazaneDna' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.VymazaneDnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodVyt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.KodVytColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodVyt' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.KodVytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatVyt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Firmy_Osoby.DatVytColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatVyt' in table 'T_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Firmy_Osoby.DatVytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_TitulyRowByFK_T_Firmy_Osoby_T_Cis_Tituly() As T_Cis_TitulyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Cis_Tituly")),T_Cis_TitulyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Cis_Tituly"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_TitulyRowByFK_T_Firmy_Osoby_T_Cis_Tituly1() As T_Cis_TitulyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Cis_Tituly1")),T_Cis_TitulyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Cis_Tituly1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_FirmyRow() As T_FirmyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Firmy")),T_FirmyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Firmy"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_UzivateliaRowByFK_T_Firmy_Osoby_T_Uzivatelia() As T_UzivateliaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Uzivatelia")),T_UzivateliaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Uzivatelia"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_UzivateliaRowByFK_T_Firmy_Osoby_T_Uzivatelia1() As T_UzivateliaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Uzivatelia1")),T_UzivateliaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Firmy_Osoby_T_Uzivatelia1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKODfirmyNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.KODfirmyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKODfirmyNull()
            Me(Me.tableT_Firmy_Osoby.KODfirmyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodTitulPredNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.KodTitulPredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodTitulPredNull()
            Me(Me.tableT_Firmy_Osoby.KodTitulPredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodTitulZaNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.KodTitulZaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodTitulZaNull()
            Me(Me.tableT_Firmy_Osoby.KodTitulZaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMenoNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.MenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMenoNull()
            Me(Me.tableT_Firmy_Osoby.MenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPriezviskoNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.PriezviskoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPriezviskoNull()
            Me(Me.tableT_Firmy_Osoby.PriezviskoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlneMenoNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.PlneMenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlneMenoNull()
            Me(Me.tableT_Firmy_Osoby.PlneMenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlneMenoMFNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.PlneMenoMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlneMenoMFNull()
            Me(Me.tableT_Firmy_Osoby.PlneMenoMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFunkciaNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.FunkciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFunkciaNull()
            Me(Me.tableT_Firmy_Osoby.FunkciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.PoznamkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaNull()
            Me(Me.tableT_Firmy_Osoby.PoznamkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKODoslNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.KODoslColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKODoslNull()
            Me(Me.tableT_Firmy_Osoby.KODoslColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelefonNull()
            Me(Me.tableT_Firmy_Osoby.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMobilNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.MobilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMobilNull()
            Me(Me.tableT_Firmy_Osoby.MobilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmailNull()
            Me(Me.tableT_Firmy_Osoby.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkypeNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.SkypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkypeNull()
            Me(Me.tableT_Firmy_Osoby.SkypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVymazaneNull() As Boolean
            Return Me.IsNull(Me.tableT_Firmy_Osoby.VymazaneColumn)
        End Function
        
    End Class
    
End Class
