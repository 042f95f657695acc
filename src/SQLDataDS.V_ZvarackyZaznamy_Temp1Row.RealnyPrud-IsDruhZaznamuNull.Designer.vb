Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZvarackyZaznamy_Temp1Row
        Inherits Global.System.Data.DataRow
        
        Private tableV_ZvarackyZaznamy_Temp1 As V_ZvarackyZaznamy_Temp1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnyPrud() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnyPrudColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnyPrud' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnyPrudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealneNapatie() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.RealneNapatieColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealneNapatie' in table 'V_ZvarackyZaznamy_Temp1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.RealneNapatieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnyVykon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnyVykonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnyVykon' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnyVykonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnaEnergia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnaEnergiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnaEnergia' in table 'V_ZvarackyZaznamy_Temp1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnaEnergiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdberPrudu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.OdberPruduColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdberPrudu' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.OdberPruduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SilaMotora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.SilaMotoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SilaMotora' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.SilaMotoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhZaznamu() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.DruhZaznamuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhZaznamu' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.DruhZaznamuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RealnaRychlostPosuvu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnaRychlostPosuvuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RealnaRychlostPosuvu' in table 'V_ZvarackyZaznamy_Temp1' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnaRychlostPosuvuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VyrobenyDielec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.VyrobenyDielecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VyrobenyDielec' in table 'V_ZvarackyZaznamy_Temp1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.VyrobenyDielecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pracovnik() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.PracovnikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pracovnik' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.PracovnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zvaracka() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.ZvarackaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zvaracka' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.ZvarackaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zapnutie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.ZapnutieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zapnutie' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.ZapnutieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vypnutie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.VypnutieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vypnutie' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.VypnutieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb16711() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb16711Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb16711' in table 'V_ZvarackyZaznamy_Temp1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb16711Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb16712() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb16712Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb16712' in table 'V_ZvarackyZaznamy_Temp1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb16712Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb99999() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb99999Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb99999' in table 'V_ZvarackyZaznamy_Temp1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb99999Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb11124() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb11124Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb11124' in table 'V_ZvarackyZaznamy_Temp1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb11124Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb11216() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb11216Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb11216' in table 'V_ZvarackyZaznamy_Temp1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb11216Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetChyb382() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb382Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetChyb382' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.PocetChyb382Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DobaChoduStroja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.DobaChoduStrojaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DobaChoduStroja' in table 'V_ZvarackyZaznamy_Temp1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.DobaChoduStrojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VypnutieNormal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.VypnutieNormalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VypnutieNormal' in table 'V_ZvarackyZaznamy_Temp1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.VypnutieNormalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VypnutieChyba() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.VypnutieChybaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VypnutieChyba' in table 'V_ZvarackyZaznamy_Temp1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.VypnutieChybaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DobaVChybe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.DobaVChybeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DobaVChybe' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.DobaVChybeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DobaVUdrzbe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.DobaVUdrzbeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DobaVUdrzbe' in table 'V_ZvarackyZaznamy_Temp1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.DobaVUdrzbeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChybaPrerusenieUzivatelom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.ChybaPrerusenieUzivatelomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChybaPrerusenieUzivatelom' in table 'V_ZvarackyZaznamy_Temp"& _ 
                            "1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.ChybaPrerusenieUzivatelomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNum() As Long
            Get
                Try 
                    Return CType(Me(Me.tableV_ZvarackyZaznamy_Temp1.RowNumColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowNum' in table 'V_ZvarackyZaznamy_Temp1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZvarackyZaznamy_Temp1.RowNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloImportuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.CisloImportuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloImportuNull()
            Me(Me.tableV_ZvarackyZaznamy_Temp1.CisloImportuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStartovaciCasNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.StartovaciCasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStartovaciCasNull()
            Me(Me.tableV_ZvarackyZaznamy_Temp1.StartovaciCasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCasZvaraniaNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.CasZvaraniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCasZvaraniaNull()
            Me(Me.tableV_ZvarackyZaznamy_Temp1.CasZvaraniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRealnyPrudNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.RealnyPrudColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRealnyPrudNull()
            Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnyPrudColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRealneNapatieNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.RealneNapatieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRealneNapatieNull()
            Me(Me.tableV_ZvarackyZaznamy_Temp1.RealneNapatieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRealnyVykonNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.RealnyVykonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRealnyVykonNull()
            Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnyVykonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRealnaEnergiaNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.RealnaEnergiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRealnaEnergiaNull()
            Me(Me.tableV_ZvarackyZaznamy_Temp1.RealnaEnergiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdberPruduNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.OdberPruduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdberPruduNull()
            Me(Me.tableV_ZvarackyZaznamy_Temp1.OdberPruduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSilaMotoraNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.SilaMotoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSilaMotoraNull()
            Me(Me.tableV_ZvarackyZaznamy_Temp1.SilaMotoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDruhZaznamuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZvarackyZaznamy_Temp1.DruhZaznamuColumn)
        End Function
        
    End Class
    
End Class
