Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_Firmy_KontaktyRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Firmy_Kontakty As V_Firmy_KontaktyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatCasPripomNull()
            Me(Me.tableV_Firmy_Kontakty.DatCasPripomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKontaktKtoNull() As Boolean
            Return Me.IsNull(Me.tableV_Firmy_Kontakty.KontaktKtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKontaktKtoNull()
            Me(Me.tableV_Firmy_Kontakty.KontaktKtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKontaktKtoMenoNull() As Boolean
            Return Me.IsNull(Me.tableV_Firmy_Kontakty.KontaktKtoMenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKontaktKtoMenoNull()
            Me(Me.tableV_Firmy_Kontakty.KontaktKtoMenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKontaktKtoIniNull() As Boolean
            Return Me.IsNull(Me.tableV_Firmy_Kontakty.KontaktKtoIniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKontaktKtoIniNull()
            Me(Me.tableV_Firmy_Kontakty.KontaktKtoIniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypKontNull() As Boolean
            Return Me.IsNull(Me.tableV_Firmy_Kontakty.TypKontColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypKontNull()
            Me(Me.tableV_Firmy_Kontakty.TypKontColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExistSubNull() As Boolean
            Return Me.IsNull(Me.tableV_Firmy_Kontakty.ExistSubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExistSubNull()
            Me(Me.tableV_Firmy_Kontakty.ExistSubColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_Firmy_OsobyRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Firmy_Osoby As V_Firmy_OsobyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_Firmy_Osoby = CType(Me.Table,V_Firmy_OsobyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KODosoby() As Integer
            Get
                Return CType(Me(Me.tableV_Firmy_Osoby.KODosobyColumn),Integer)
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.KODosobyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KODfirmy() As Integer
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.KODfirmyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KODfirmy' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.KODfirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodTitulPred() As Integer
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.KodTitulPredColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodTitulPred' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.KodTitulPredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodTitulZa() As Integer
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.KodTitulZaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodTitulZa' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.KodTitulZaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Priezvisko() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.PriezviskoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priezvisko' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.PriezviskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Meno() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.MenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Meno' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.MenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlneMeno() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.PlneMenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlneMeno' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.PlneMenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlneMenoMF() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.PlneMenoMFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlneMenoMF' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.PlneMenoMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkcia() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.FunkciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funkcia' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.FunkciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.PoznamkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.PoznamkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KODosl() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.KODoslColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KODosl' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.KODoslColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefon() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mobil() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.MobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mobil' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.MobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Skype() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.SkypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skype' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.SkypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vymazane() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.VymazaneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vymazane' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.VymazaneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VymazaneDna() As Date
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.VymazaneDnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VymazaneDna' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.VymazaneDnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatVyt() As Date
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.DatVytColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatVyt' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.DatVytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodVyt() As Integer
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.KodVytColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodVyt' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.KodVytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodVymazal() As Integer
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.KodVymazalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodVymazal' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.KodVymazalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VymazalMeno() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.VymazalMenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VymazalMeno' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.VymazalMenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VymazalIni() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.VymazalIniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VymazalIni' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.VymazalIniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VytMeno() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.VytMenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VytMeno' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.VytMenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VytIni() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.VytIniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VytIni' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.VytIniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NazovFirmy() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.NazovFirmyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazovFirmy' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.NazovFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UlicaCislo() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.UlicaCisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaCislo' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.UlicaCisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesto() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.MestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesto' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.MestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Psc() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.PscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Psc' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.PscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ico() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.IcoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ico' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.IcoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IcDPH() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.IcDPHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IcDPH' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.IcDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stat() As String
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.StatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stat' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.StatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodStat() As Integer
            Get
                Try
                    Return CType(Me(Me.tableV_Firmy_Osoby.KodStatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodStat' in table 'V_Firmy_Osoby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy_Osoby.KodStatColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
