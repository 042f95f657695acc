Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_FaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVylucitZFaNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.VylucitZFaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVylucitZFaNull()
            Me(Me.tableV_Fa.VylucitZFaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumRokMesNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.DatumRokMesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumRokMesNull()
            Me(Me.tableV_Fa.DatumRokMesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumRokNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.DatumRokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumRokNull()
            Me(Me.tableV_Fa.DatumRokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumRokTyzdNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.DatumRokTyzdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumRokTyzdNull()
            Me(Me.tableV_Fa.DatumRokTyzdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumRokQNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.DatumRokQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumRokQNull()
            Me(Me.tableV_Fa.DatumRokQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocetNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.PocetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocetNull()
            Me(Me.tableV_Fa.PocetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiacNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.MesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiacNull()
            Me(Me.tableV_Fa.MesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolSkratkaNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.SpolSkratkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolSkratkaNull()
            Me(Me.tableV_Fa.SpolSkratkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolCelyNazovNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.SpolCelyNazovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolCelyNazovNull()
            Me(Me.tableV_Fa.SpolCelyNazovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolNull() As Boolean
            Return Me.IsNull(Me.tableV_Fa.SpolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolNull()
            Me(Me.tableV_Fa.SpolColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_FirmyRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Firmy As V_FirmyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_Firmy = CType(Me.Table,V_FirmyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NazovFirmy() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.NazovFirmyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazovFirmy' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.NazovFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPravForma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.KodPravFormaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPravForma' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.KodPravFormaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodFirmy() As Integer
            Get
                Return CType(Me(Me.tableV_Firmy.KodFirmyColumn),Integer)
            End Get
            Set
                Me(Me.tableV_Firmy.KodFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UlicaCislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.UlicaCisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaCislo' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.UlicaCisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.MestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesto' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.MestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodStat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.KodStatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodStat' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.KodStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Psc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.PscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Psc' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.PscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ico() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.IcoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ico' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.IcoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IcDPH() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.IcDPHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IcDPH' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.IcDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Www() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.WwwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Www' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.WwwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatVyt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.DatVytColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatVyt' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.DatVytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stat() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.StatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stat' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.StatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VytMeno() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.VytMenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VytMeno' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.VytMenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VytIni() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.VytIniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VytIni' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.VytIniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodVyt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.KodVytColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodVyt' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.KodVytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.PoznamkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.PoznamkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZdrojFirmy() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.ZdrojFirmyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZdrojFirmy' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.ZdrojFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodZdrojFirmy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.KodZdrojFirmyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodZdrojFirmy' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.KodZdrojFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodVymazal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.KodVymazalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodVymazal' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.KodVymazalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VymazaneDna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.VymazaneDnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VymazaneDna' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.VymazaneDnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vymazane() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.VymazaneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vymazane' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.VymazaneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPohodaEllavex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.KodPohodaEllavexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPohodaEllavex' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.KodPohodaEllavexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPohodaAga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.KodPohodaAgaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPohodaAga' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.KodPohodaAgaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vznik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.VznikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vznik' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.VznikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VznikText() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.VznikTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VznikText' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.VznikTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodTypFirmy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.KodTypFirmyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodTypFirmy' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.KodTypFirmyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypyFirmyText() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.TypyFirmyTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypyFirmyText' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.TypyFirmyTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatPoslKont() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.DatPoslKontColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPoslKont' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.DatPoslKontColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExistSub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV_Firmy.ExistSubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExistSub' in table 'V_Firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Firmy.ExistSubColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
