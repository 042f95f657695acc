Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ObjD_VyhodnotenieRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_ObjD_Vyhodnotenie As V_ObjD_VyhodnotenieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.CisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cislo' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.CisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SText() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.STextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SText' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.STextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatOd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DatOdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOd' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DatOdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DatDoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDo' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DatDoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DatDodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDod' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DatDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefAD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.RefADColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefAD' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.RefADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firma' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdoklad() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.PdokladColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pdoklad' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.PdokladColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.PoznColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.PoznColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.Pozn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn2' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.Pozn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloZakTPV() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.CisloZakTPVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloZakTPV' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.CisloZakTPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZakOdkial() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.ZakOdkialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZakOdkial' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.ZakOdkialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZakazkaOdkial() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.ZakazkaOdkialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZakazkaOdkial' in table 'V_ObjD_Vyhodnotenie' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.ZakazkaOdkialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OjbDAga() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.OjbDAgaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OjbDAga' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.OjbDAgaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjVnaAGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.ObjVnaAGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObjVnaAGA' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.ObjVnaAGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.SpolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spol' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.SpolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpolCelyNazov() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.SpolCelyNazovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpolCelyNazov' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.SpolCelyNazovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpolSkratka() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.SpolSkratkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpolSkratka' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.SpolSkratkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.MesiacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesiac' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pocet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.PocetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pocet' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.PocetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DatumRokQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokQ' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DatumRokQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokTyzd() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DatumRokTyzdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokTyzd' in table 'V_ObjD_Vyhodnotenie' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DatumRokTyzdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DatumRokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRok' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DatumRokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokMes() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DatumRokMesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokMes' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DatumRokMesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.SpoluBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluBezDPH' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.SpoluBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluDph() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.SpoluDphColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluDph' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.SpoluDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluSDph() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.SpoluSDphColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluSDph' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.SpoluSDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhObjDPopis() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DruhObjDPopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhObjDPopis' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DruhObjDPopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhPopis() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DruhPopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhPopis' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DruhPopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhObj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DruhObjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhObj' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DruhObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypObj() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.TypObjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypObj' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.TypObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RelTPObj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.RelTPObjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelTPObj' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.RelTPObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatStorn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_ObjD_Vyhodnotenie.DatStornColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatStorn' in table 'V_ObjD_Vyhodnotenie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ObjD_Vyhodnotenie.DatStornColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
