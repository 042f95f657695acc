Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ZvarackyZaznamyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVypnutieNormalNull() As Boolean
            Return Me.IsNull(Me.tableT_ZvarackyZaznamy.VypnutieNormalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVypnutieNormalNull()
            Me(Me.tableT_ZvarackyZaznamy.VypnutieNormalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVypnutieChybaNull() As Boolean
            Return Me.IsNull(Me.tableT_ZvarackyZaznamy.VypnutieChybaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVypnutieChybaNull()
            Me(Me.tableT_ZvarackyZaznamy.VypnutieChybaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDobaVChybeNull() As Boolean
            Return Me.IsNull(Me.tableT_ZvarackyZaznamy.DobaVChybeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDobaVChybeNull()
            Me(Me.tableT_ZvarackyZaznamy.DobaVChybeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDobaVUdrzbeNull() As Boolean
            Return Me.IsNull(Me.tableT_ZvarackyZaznamy.DobaVUdrzbeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDobaVUdrzbeNull()
            Me(Me.tableT_ZvarackyZaznamy.DobaVUdrzbeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChybaPrerusenieUzivatelomNull() As Boolean
            Return Me.IsNull(Me.tableT_ZvarackyZaznamy.ChybaPrerusenieUzivatelomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChybaPrerusenieUzivatelomNull()
            Me(Me.tableT_ZvarackyZaznamy.ChybaPrerusenieUzivatelomColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_ZvarackyZaznamyPoDnochRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ZvarackyZaznamyPoDnoch As T_ZvarackyZaznamyPoDnochDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ZvarackyZaznamyPoDnoch = CType(Me.Table,T_ZvarackyZaznamyPoDnochDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Return CType(Me(Me.tableT_ZvarackyZaznamyPoDnoch.DatumColumn),Date)
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamyPoDnoch.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zvaracka() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_ZvarackyZaznamyPoDnoch.ZvarackaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zvaracka' in table 'T_ZvarackyZaznamyPoDnoch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZvarackyZaznamyPoDnoch.ZvarackaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZvarackaNull() As Boolean
            Return Me.IsNull(Me.tableT_ZvarackyZaznamyPoDnoch.ZvarackaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZvarackaNull()
            Me(Me.tableT_ZvarackyZaznamyPoDnoch.ZvarackaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TPV2000_OdvOperRow
        Inherits Global.System.Data.DataRow
        
        Private tableTPV2000_OdvOper As TPV2000_OdvOperDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTPV2000_OdvOper = CType(Me.Table,TPV2000_OdvOperDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zakid() As String
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.zakidColumn),String)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.zakidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_vp() As Integer
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.klic_vpColumn),Integer)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.klic_vpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_vp() As String
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.id_vpColumn),String)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.id_vpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cislo_operace() As Integer
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.cislo_operaceColumn),Integer)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.cislo_operaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property popis_operace() As String
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper.popis_operaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'popis_operace' in table 'TPV2000_OdvOper' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.popis_operaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_pracoviste() As Integer
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.klic_pracovisteColumn),Integer)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.klic_pracovisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cislo_pracoviste() As String
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.cislo_pracovisteColumn),String)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.cislo_pracovisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nazev_pracoviste() As String
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.nazev_pracovisteColumn),String)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.nazev_pracovisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hod_naklady() As Decimal
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.hod_nakladyColumn),Decimal)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.hod_nakladyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mnozstvi_dokoncene() As Decimal
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.mnozstvi_dokonceneColumn),Decimal)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.mnozstvi_dokonceneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cas_odvodu_hod() As Double
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.cas_odvodu_hodColumn),Double)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.cas_odvodu_hodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cena_oper() As Decimal
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.cena_operColumn),Decimal)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.cena_operColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_pracovnika() As Integer
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.klic_pracovnikaColumn),Integer)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.klic_pracovnikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jmeno_pracovnika() As String
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.jmeno_pracovnikaColumn),String)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.jmeno_pracovnikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datum_tran() As Date
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.datum_tranColumn),Date)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.datum_tranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property createdate() As Date
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper.createdateColumn),Date)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper.createdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispopis_operaceNull() As Boolean
            Return Me.IsNull(Me.tableTPV2000_OdvOper.popis_operaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpopis_operaceNull()
            Me(Me.tableTPV2000_OdvOper.popis_operaceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TPV2000_OdvOper_FullRow
        Inherits Global.System.Data.DataRow
        
        Private tableTPV2000_OdvOper_Full As TPV2000_OdvOper_FullDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTPV2000_OdvOper_Full = CType(Me.Table,TPV2000_OdvOper_FullDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ks_plan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.ks_planColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ks_plan' in table 'TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.ks_planColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_vp() As String
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.id_vpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_vp' in table 'TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.id_vpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stav_vp() As String
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.stav_vpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stav_vp' in table 'TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.stav_vpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_polozky() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.klic_polozkyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'klic_polozky' in table 'TPV2000_OdvOper_Full' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.klic_polozkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cislo_polozky() As String
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.cislo_polozkyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cislo_polozky' in table 'TPV2000_OdvOper_Full' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.cislo_polozkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_zakazky() As Integer
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper_Full.klic_zakazkyColumn),Integer)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.klic_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_zakazky() As String
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper_Full.id_zakazkyColumn),String)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.id_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stav_zakazky() As String
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper_Full.stav_zakazkyColumn),String)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.stav_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property objednavka() As String
            Get
                Return CType(Me(Me.tableTPV2000_OdvOper_Full.objednavkaColumn),String)
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.objednavkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property popis_zakazky() As String
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.popis_zakazkyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'popis_zakazky' in table 'TPV2000_OdvOper_Full' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.popis_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nazev_partnera() As String
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.nazev_partneraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazev_partnera' in table 'TPV2000_OdvOper_Full' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.nazev_partneraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property termin_zakazky() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.termin_zakazkyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_zakazky' in table 'TPV2000_OdvOper_Full' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.termin_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_vp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.klic_vpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'klic_vp' in table 'TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.klic_vpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cislo_operace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.cislo_operaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cislo_operace' in table 'TPV2000_OdvOper_Full' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.cislo_operaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_pracoviste() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.klic_pracovisteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'klic_pracoviste' in table 'TPV2000_OdvOper_Full' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.klic_pracovisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cislo_pracoviste() As String
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.cislo_pracovisteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cislo_pracoviste' in table 'TPV2000_OdvOper_Full' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.cislo_pracovisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nazev_pracoviste() As String
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.nazev_pracovisteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazev_pracoviste' in table 'TPV2000_OdvOper_Full' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.nazev_pracovisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mnozstvi_dokoncene() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTPV2000_OdvOper_Full.mnozstvi_dokonceneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mnozstvi_dokoncene' in table 'TPV2000_OdvOper_Full' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPV2000_OdvOper_Full.mnozstvi_dokonceneColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
