Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ZariadeniaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pohonSerioveCislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.pohonSerioveCisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pohonSerioveCislo' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.pohonSerioveCisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prevodovkaTypNazov() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.prevodovkaTypNazovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prevodovkaTypNazov' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.prevodovkaTypNazovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prevodovkaSerioveCislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.prevodovkaSerioveCisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prevodovkaSerioveCislo' in table 'T_Zariadenia' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.prevodovkaSerioveCisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kodZakaznik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.kodZakaznikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kodZakaznik' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.kodZakaznikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property miestoZariadenia() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.miestoZariadeniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miestoZariadenia' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.miestoZariadeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kodVyt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.kodVytColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kodVyt' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.kodVytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datVyt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.datVytColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datVyt' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.datVytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property poznamka() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Zariadenia.poznamkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poznamka' in table 'T_Zariadenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Zariadenia.poznamkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_KategorieZariadeniRow() As T_Cis_KategorieZariadeniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Zariadenia_T_Cis_KategorieZariadeni")),T_Cis_KategorieZariadeniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Zariadenia_T_Cis_KategorieZariadeni"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_StavyZariadeniaRow() As T_Cis_StavyZariadeniaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Zariadenia_T_Cis_StavyZariadenia")),T_Cis_StavyZariadeniaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Zariadenia_T_Cis_StavyZariadenia"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_FirmyRow() As T_FirmyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Zariadenia_T_Firmy")),T_FirmyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Zariadenia_T_Firmy"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_UzivateliaRow() As T_UzivateliaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Zariadenia_T_Uzivatelia")),T_UzivateliaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Zariadenia_T_Uzivatelia"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstypZariadeniaNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.typZariadeniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettypZariadeniaNull()
            Me(Me.tableT_Zariadenia.typZariadeniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdatumOsadeniaNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.datumOsadeniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdatumOsadeniaNull()
            Me(Me.tableT_Zariadenia.datumOsadeniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdatumZanikuNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.datumZanikuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdatumZanikuNull()
            Me(Me.tableT_Zariadenia.datumZanikuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskodKategoriaZariadeniaNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.kodKategoriaZariadeniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkodKategoriaZariadeniaNull()
            Me(Me.tableT_Zariadenia.kodKategoriaZariadeniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskodStavZariadeniaNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.kodStavZariadeniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkodStavZariadeniaNull()
            Me(Me.tableT_Zariadenia.kodStavZariadeniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspohonTypNazovNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.pohonTypNazovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpohonTypNazovNull()
            Me(Me.tableT_Zariadenia.pohonTypNazovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspohonSerioveCisloNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.pohonSerioveCisloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpohonSerioveCisloNull()
            Me(Me.tableT_Zariadenia.pohonSerioveCisloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsprevodovkaTypNazovNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.prevodovkaTypNazovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetprevodovkaTypNazovNull()
            Me(Me.tableT_Zariadenia.prevodovkaTypNazovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsprevodovkaSerioveCisloNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.prevodovkaSerioveCisloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetprevodovkaSerioveCisloNull()
            Me(Me.tableT_Zariadenia.prevodovkaSerioveCisloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskodZakaznikNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.kodZakaznikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkodZakaznikNull()
            Me(Me.tableT_Zariadenia.kodZakaznikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmiestoZariadeniaNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.miestoZariadeniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmiestoZariadeniaNull()
            Me(Me.tableT_Zariadenia.miestoZariadeniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskodVytNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.kodVytColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkodVytNull()
            Me(Me.tableT_Zariadenia.kodVytColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdatVytNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.datVytColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdatVytNull()
            Me(Me.tableT_Zariadenia.datVytColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspoznamkaNull() As Boolean
            Return Me.IsNull(Me.tableT_Zariadenia.poznamkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpoznamkaNull()
            Me(Me.tableT_Zariadenia.poznamkaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ZvarackyZaznamyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ZvarackyZaznamy As T_ZvarackyZaznamyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ZvarackyZaznamy = CType(Me.Table,T_ZvarackyZaznamyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kod() As Integer
            Get
                Return CType(Me(Me.tableT_ZvarackyZaznamy.KodColumn),Integer)
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloImportu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.CisloImportuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloImportu' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.CisloImportuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartovaciCas() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.StartovaciCasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartovaciCas' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.StartovaciCasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CasZvarania() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.CasZvaraniaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CasZvarania' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.CasZvaraniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnyPrud() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.RealnyPrudColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnyPrud' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.RealnyPrudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealneNapatie() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.RealneNapatieColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealneNapatie' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.RealneNapatieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnyVykon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.RealnyVykonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnyVykon' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.RealnyVykonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnaEnergia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.RealnaEnergiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnaEnergia' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.RealnaEnergiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdberPrudu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.OdberPruduColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdberPrudu' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.OdberPruduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SilaMotora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.SilaMotoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SilaMotora' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.SilaMotoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhZaznamu() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.DruhZaznamuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhZaznamu' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.DruhZaznamuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnaRychlostPosuvu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.RealnaRychlostPosuvuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnaRychlostPosuvu' in table 'T_ZvarackyZaznamy' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.RealnaRychlostPosuvuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VyrobenyDielec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamy.VyrobenyDielecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VyrobenyDielec' in table 'T_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamy.VyrobenyDielecColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
