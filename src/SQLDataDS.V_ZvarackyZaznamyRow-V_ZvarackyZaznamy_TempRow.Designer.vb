Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZvarackyZaznamyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocetChyb11124Null() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.PocetChyb11124Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocetChyb11124Null()
            Me(Me.tableV_ZvarackyZaznamy.PocetChyb11124Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocetChyb11216Null() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.PocetChyb11216Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocetChyb11216Null()
            Me(Me.tableV_ZvarackyZaznamy.PocetChyb11216Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocetChyb382Null() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.PocetChyb382Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocetChyb382Null()
            Me(Me.tableV_ZvarackyZaznamy.PocetChyb382Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDobaVChybeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.DobaVChybeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDobaVChybeNull()
            Me(Me.tableV_ZvarackyZaznamy.DobaVChybeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDobaVUdrzbeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.DobaVUdrzbeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDobaVUdrzbeNull()
            Me(Me.tableV_ZvarackyZaznamy.DobaVUdrzbeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDobaVChybeMinNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.DobaVChybeMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDobaVChybeMinNull()
            Me(Me.tableV_ZvarackyZaznamy.DobaVChybeMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDobaVChybeHodNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.DobaVChybeHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDobaVChybeHodNull()
            Me(Me.tableV_ZvarackyZaznamy.DobaVChybeHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDobaVUdrzbeMinNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.DobaVUdrzbeMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDobaVUdrzbeMinNull()
            Me(Me.tableV_ZvarackyZaznamy.DobaVUdrzbeMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDobaVUdrzbeHodNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.DobaVUdrzbeHodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDobaVUdrzbeHodNull()
            Me(Me.tableV_ZvarackyZaznamy.DobaVUdrzbeHodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChybaPrerusenieUzivatelomNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy.ChybaPrerusenieUzivatelomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChybaPrerusenieUzivatelomNull()
            Me(Me.tableV_ZvarackyZaznamy.ChybaPrerusenieUzivatelomColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_ZvarackyZaznamy_TempRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_ZvarackyZaznamy_Temp As V_ZvarackyZaznamy_TempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_ZvarackyZaznamy_Temp = CType(Me.Table,V_ZvarackyZaznamy_TempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kod() As Integer
            Get
                Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.KodColumn),Integer)
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloImportu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.CisloImportuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloImportu' in table 'V_ZvarackyZaznamy_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.CisloImportuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartovaciCas() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.StartovaciCasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartovaciCas' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.StartovaciCasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CasZvarania() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.CasZvaraniaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CasZvarania' in table 'V_ZvarackyZaznamy_Temp' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.CasZvaraniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnyPrud() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.RealnyPrudColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnyPrud' in table 'V_ZvarackyZaznamy_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.RealnyPrudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealneNapatie() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.RealneNapatieColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealneNapatie' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.RealneNapatieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnyVykon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.RealnyVykonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnyVykon' in table 'V_ZvarackyZaznamy_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.RealnyVykonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnaEnergia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.RealnaEnergiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnaEnergia' in table 'V_ZvarackyZaznamy_Temp' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.RealnaEnergiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdberPrudu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.OdberPruduColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdberPrudu' in table 'V_ZvarackyZaznamy_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.OdberPruduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SilaMotora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.SilaMotoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SilaMotora' in table 'V_ZvarackyZaznamy_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.SilaMotoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhZaznamu() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.DruhZaznamuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhZaznamu' in table 'V_ZvarackyZaznamy_Temp' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.DruhZaznamuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnaRychlostPosuvu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.RealnaRychlostPosuvuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnaRychlostPosuvu' in table 'V_ZvarackyZaznamy_Temp' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.RealnaRychlostPosuvuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VyrobenyDielec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.VyrobenyDielecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VyrobenyDielec' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.VyrobenyDielecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pracovnik() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.PracovnikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pracovnik' in table 'V_ZvarackyZaznamy_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.PracovnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zvaracka() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.ZvarackaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zvaracka' in table 'V_ZvarackyZaznamy_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.ZvarackaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zapnutie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.ZapnutieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zapnutie' in table 'V_ZvarackyZaznamy_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.ZapnutieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vypnutie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.VypnutieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vypnutie' in table 'V_ZvarackyZaznamy_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.VypnutieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb16711() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb16711Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb16711' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb16711Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb16712() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb16712Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb16712' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb16712Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb99999() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb99999Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb99999' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb99999Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb11124() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb11124Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb11124' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb11124Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb11216() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb11216Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb11216' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb11216Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb382() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb382Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb382' in table 'V_ZvarackyZaznamy_Temp' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.PocetChyb382Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DobaChoduStroja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.DobaChoduStrojaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DobaChoduStroja' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.DobaChoduStrojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VypnutieNormal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp.VypnutieNormalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VypnutieNormal' in table 'V_ZvarackyZaznamy_Temp' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp.VypnutieNormalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
