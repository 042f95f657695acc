Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_Obj_PrikazyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.RefADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefAD' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.RefADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firma' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdoklad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.PdokladColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pdoklad' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.PdokladColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.PoznColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.PoznColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.Pozn2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn2' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.Pozn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.Kc0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc0' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.Kc0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.Kc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc1' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.Kc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.KcDPH1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH1' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.KcDPH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.Kc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc2' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.Kc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.KcDPH2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH2' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.KcDPH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.Kc3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc3' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.Kc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.KcDPH3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH3' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.KcDPH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vyrizeno() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.VyrizenoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vyrizeno' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.VyrizenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BDodano() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.BDodanoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDodano' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.BDodanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatSave() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.DatSaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSave' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.DatSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatStorn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.DatStornColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatStorn' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.DatStornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZavodSkratka() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.ZavodSkratkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZavodSkratka' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.ZavodSkratkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RelTPObj() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.RelTPObjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelTPObj' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.RelTPObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypObj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.TypObjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypObj' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.TypObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhObj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.DruhObjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhObj' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.DruhObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhPopis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.DruhPopisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhPopis' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.DruhPopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhObjDPopis() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.DruhObjDPopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhObjDPopis' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.DruhObjDPopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluSDph() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.SpoluSDphColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluSDph' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.SpoluSDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluDph() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.SpoluDphColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluDph' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.SpoluDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluBezDPH() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.SpoluBezDPHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluBezDPH' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.SpoluBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokMes() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.DatumRokMesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokMes' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.DatumRokMesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.DatumRokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRok' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.DatumRokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokTyzd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.DatumRokTyzdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokTyzd' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.DatumRokTyzdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.DatumRokQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokQ' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.DatumRokQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pocet() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Prikazy.PocetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pocet' in table 'V_Obj_Prikazy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Prikazy.PocetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrikazNull() As Boolean
            Return Me.IsNull(Me.tableV_Obj_Prikazy.PrikazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrikazNull()
            Me(Me.tableV_Obj_Prikazy.PrikazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTerminNull() As Boolean
            Return Me.IsNull(Me.tableV_Obj_Prikazy.TerminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTerminNull()
            Me(Me.tableV_Obj_Prikazy.TerminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatVNull() As Boolean
            Return Me.IsNull(Me.tableV_Obj_Prikazy.DatVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatVNull()
            Me(Me.tableV_Obj_Prikazy.DatVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatKNull() As Boolean
            Return Me.IsNull(Me.tableV_Obj_Prikazy.DatKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatKNull()
            Me(Me.tableV_Obj_Prikazy.DatKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSchvNull() As Boolean
            Return Me.IsNull(Me.tableV_Obj_Prikazy.SchvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSchvNull()
            Me(Me.tableV_Obj_Prikazy.SchvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHodNull() As Boolean
            Return Me.IsNull(Me.tableV_Obj_Prikazy.HodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHodNull()
            Me(Me.tableV_Obj_Prikazy.HodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHodsNull() As Boolean
            Return Me.IsNull(Me.tableV_Obj_Prikazy.HodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHodsNull()
            Me(Me.tableV_Obj_Prikazy.HodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRozNull() As Boolean
            Return Me.IsNull(Me.tableV_Obj_Prikazy.RozColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRozNull()
            Me(Me.tableV_Obj_Prikazy.RozColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCenaMNull() As Boolean
            Return Me.IsNull(Me.tableV_Obj_Prikazy.CenaMColumn)
        End Function
        
    End Class
    
End Class
