Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZariadeniaRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Zariadenia As V_ZariadeniaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatNull() As Boolean
            Return Me.IsNull(Me.tableV_Zariadenia.StatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatNull()
            Me(Me.tableV_Zariadenia.StatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodStatNull() As Boolean
            Return Me.IsNull(Me.tableV_Zariadenia.KodStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodStatNull()
            Me(Me.tableV_Zariadenia.KodStatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_ZvarackyZaznamyRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_ZvarackyZaznamy As V_ZvarackyZaznamyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_ZvarackyZaznamy = CType(Me.Table,V_ZvarackyZaznamyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kod() As Integer
            Get
                Return CType(Me(Me.tableV_ZvarackyZaznamy.KodColumn),Integer)
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CasZvarania() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.CasZvaraniaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CasZvarania' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.CasZvaraniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartovaciCas() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.StartovaciCasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartovaciCas' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.StartovaciCasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnyPrud() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.RealnyPrudColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnyPrud' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.RealnyPrudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealneNapatie() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.RealneNapatieColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealneNapatie' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.RealneNapatieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnyVykon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.RealnyVykonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnyVykon' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.RealnyVykonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnaEnergia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.RealnaEnergiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnaEnergia' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.RealnaEnergiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdberPrudu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.OdberPruduColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdberPrudu' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.OdberPruduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SilaMotora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.SilaMotoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SilaMotora' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.SilaMotoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhZaznamu() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.DruhZaznamuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhZaznamu' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.DruhZaznamuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnaRychlostPosuvu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.RealnaRychlostPosuvuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnaRychlostPosuvu' in table 'V_ZvarackyZaznamy' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.RealnaRychlostPosuvuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VyrobenyDielec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.VyrobenyDielecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VyrobenyDielec' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.VyrobenyDielecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pracovnik() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.PracovnikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pracovnik' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.PracovnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zvaracka() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.ZvarackaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zvaracka' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.ZvarackaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zapnutie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.ZapnutieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zapnutie' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.ZapnutieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vypnutie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.VypnutieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vypnutie' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.VypnutieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.rokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rok' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.rokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.mesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mesiac' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.mesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property den() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.denColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'den' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.denColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tyzden() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.TyzdenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tyzden' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.TyzdenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datum() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.datumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.datumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spotreba_kW_hod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.Spotreba_kW_hodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spotreba_kW_hod' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.Spotreba_kW_hodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb16711() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.PocetChyb16711Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb16711' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.PocetChyb16711Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb16712() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.PocetChyb16712Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb16712' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.PocetChyb16712Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CasZvaraniaMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.CasZvaraniaMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CasZvaraniaMin' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.CasZvaraniaMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CasZvaraniaHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.CasZvaraniaHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CasZvaraniaHod' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.CasZvaraniaHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb99999() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.PocetChyb99999Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb99999' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.PocetChyb99999Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DobaChoduStroja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.DobaChoduStrojaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DobaChoduStroja' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.DobaChoduStrojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DobaChoduStrojaMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.DobaChoduStrojaMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DobaChoduStrojaMin' in table 'V_ZvarackyZaznamy' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.DobaChoduStrojaMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DobaChoduStrojaHod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.DobaChoduStrojaHodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DobaChoduStrojaHod' in table 'V_ZvarackyZaznamy' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.DobaChoduStrojaHodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VypnutieNormal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.VypnutieNormalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VypnutieNormal' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.VypnutieNormalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VypnutieChyba() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.VypnutieChybaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VypnutieChyba' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.VypnutieChybaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb11124() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy.PocetChyb11124Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb11124' in table 'V_ZvarackyZaznamy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy.PocetChyb11124Column) = value
            End Set
        End Property
        
    End Class
    
End Class
