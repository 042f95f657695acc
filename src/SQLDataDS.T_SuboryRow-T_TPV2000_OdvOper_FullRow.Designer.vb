Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_SuboryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_ModulyRow() As T_Cis_ModulyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Subory_T_Moduly")),T_Cis_ModulyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Subory_T_Moduly"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_UzivateliaRow() As T_UzivateliaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Subory_T_Uzivatelia")),T_UzivateliaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Subory_T_Uzivatelia"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodModulNull() As Boolean
            Return Me.IsNull(Me.tableT_Subory.KodModulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodModulNull()
            Me(Me.tableT_Subory.KodModulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodTypSuborNull() As Boolean
            Return Me.IsNull(Me.tableT_Subory.KodTypSuborColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodTypSuborNull()
            Me(Me.tableT_Subory.KodTypSuborColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodKontaktNull() As Boolean
            Return Me.IsNull(Me.tableT_Subory.KodKontaktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodKontaktNull()
            Me(Me.tableT_Subory.KodKontaktColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodFirmyNull() As Boolean
            Return Me.IsNull(Me.tableT_Subory.KodFirmyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodFirmyNull()
            Me(Me.tableT_Subory.KodFirmyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPopisNull() As Boolean
            Return Me.IsNull(Me.tableT_Subory.PopisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPopisNull()
            Me(Me.tableT_Subory.PopisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCestaNull() As Boolean
            Return Me.IsNull(Me.tableT_Subory.CestaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCestaNull()
            Me(Me.tableT_Subory.CestaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNazovSuboruNull() As Boolean
            Return Me.IsNull(Me.tableT_Subory.NazovSuboruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNazovSuboruNull()
            Me(Me.tableT_Subory.NazovSuboruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVytNull() As Boolean
            Return Me.IsNull(Me.tableT_Subory.VytColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVytNull()
            Me(Me.tableT_Subory.VytColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatVytNull() As Boolean
            Return Me.IsNull(Me.tableT_Subory.DatVytColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatVytNull()
            Me(Me.tableT_Subory.DatVytColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_TPV2000_OdvOper_FullRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_TPV2000_OdvOper_Full As T_TPV2000_OdvOper_FullDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_TPV2000_OdvOper_Full = CType(Me.Table,T_TPV2000_OdvOper_FullDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kod() As Long
            Get
                Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.KodColumn),Long)
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ks_plan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.ks_planColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ks_plan' in table 'T_TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.ks_planColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_vp() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.id_vpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_vp' in table 'T_TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.id_vpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stav_vp() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.stav_vpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stav_vp' in table 'T_TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.stav_vpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_polozky() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.klic_polozkyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'klic_polozky' in table 'T_TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.klic_polozkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cislo_polozky() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.cislo_polozkyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cislo_polozky' in table 'T_TPV2000_OdvOper_Full' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.cislo_polozkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_zakazky() As Integer
            Get
                Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.klic_zakazkyColumn),Integer)
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.klic_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_zakazky() As String
            Get
                Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.id_zakazkyColumn),String)
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.id_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stav_zakazky() As String
            Get
                Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.stav_zakazkyColumn),String)
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.stav_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property objednavka() As String
            Get
                Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.objednavkaColumn),String)
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.objednavkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property popis_zakazky() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.popis_zakazkyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'popis_zakazky' in table 'T_TPV2000_OdvOper_Full' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.popis_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nazev_partnera() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.nazev_partneraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazev_partnera' in table 'T_TPV2000_OdvOper_Full' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.nazev_partneraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property termin_zakazky() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.termin_zakazkyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_zakazky' in table 'T_TPV2000_OdvOper_Full' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.termin_zakazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_vp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.klic_vpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'klic_vp' in table 'T_TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.klic_vpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cislo_operace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.cislo_operaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cislo_operace' in table 'T_TPV2000_OdvOper_Full' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.cislo_operaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_pracoviste() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.klic_pracovisteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'klic_pracoviste' in table 'T_TPV2000_OdvOper_Full' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.klic_pracovisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cislo_pracoviste() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.cislo_pracovisteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cislo_pracoviste' in table 'T_TPV2000_OdvOper_Full' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.cislo_pracovisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nazev_pracoviste() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.nazev_pracovisteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazev_pracoviste' in table 'T_TPV2000_OdvOper_Full' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.nazev_pracovisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mnozstvi_dokoncene() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.mnozstvi_dokonceneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mnozstvi_dokoncene' in table 'T_TPV2000_OdvOper_Full' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.mnozstvi_dokonceneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cas_odvodu_hod() As Double
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.cas_odvodu_hodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cas_odvodu_hod' in table 'T_TPV2000_OdvOper_Full' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.cas_odvodu_hodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cena_oper() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.cena_operColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cena_oper' in table 'T_TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.cena_operColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jmeno_pracovnika() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.jmeno_pracovnikaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jmeno_pracovnika' in table 'T_TPV2000_OdvOper_Full' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.jmeno_pracovnikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property klic_pracovnika() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.klic_pracovnikaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'klic_pracovnika' in table 'T_TPV2000_OdvOper_Full' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.klic_pracovnikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datum_tran() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.datum_tranColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum_tran' in table 'T_TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.datum_tranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property createdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_TPV2000_OdvOper_Full.createdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'createdate' in table 'T_TPV2000_OdvOper_Full' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TPV2000_OdvOper_Full.createdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isks_planNull() As Boolean
            Return Me.IsNull(Me.tableT_TPV2000_OdvOper_Full.ks_planColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setks_planNull()
            Me(Me.tableT_TPV2000_OdvOper_Full.ks_planColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_vpNull() As Boolean
            Return Me.IsNull(Me.tableT_TPV2000_OdvOper_Full.id_vpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_vpNull()
            Me(Me.tableT_TPV2000_OdvOper_Full.id_vpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstav_vpNull() As Boolean
            Return Me.IsNull(Me.tableT_TPV2000_OdvOper_Full.stav_vpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstav_vpNull()
            Me(Me.tableT_TPV2000_OdvOper_Full.stav_vpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isklic_polozkyNull() As Boolean
            Return Me.IsNull(Me.tableT_TPV2000_OdvOper_Full.klic_polozkyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setklic_polozkyNull()
            Me(Me.tableT_TPV2000_OdvOper_Full.klic_polozkyColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
