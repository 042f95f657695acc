Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_Moduly_TypySuborovRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Moduly_TypySuborov As V_Moduly_TypySuborovDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypSubNull() As Boolean
            Return Me.IsNull(Me.tableV_Moduly_TypySuborov.TypSubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypSubNull()
            Me(Me.tableV_Moduly_TypySuborov.TypSubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypSubSkratkaNull() As Boolean
            Return Me.IsNull(Me.tableV_Moduly_TypySuborov.TypSubSkratkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypSubSkratkaNull()
            Me(Me.tableV_Moduly_TypySuborov.TypSubSkratkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodTypSubNull() As Boolean
            Return Me.IsNull(Me.tableV_Moduly_TypySuborov.KodTypSubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodTypSubNull()
            Me(Me.tableV_Moduly_TypySuborov.KodTypSubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredvNull() As Boolean
            Return Me.IsNull(Me.tableV_Moduly_TypySuborov.PredvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredvNull()
            Me(Me.tableV_Moduly_TypySuborov.PredvColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_Obj_NaplnRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Obj_Napln As V_Obj_NaplnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_Obj_Napln = CType(Me.Table,V_Obj_NaplnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloZak() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.CisloZakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloZak' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.CisloZakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.CisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cislo' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.CisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SText() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.STextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SText' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.STextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatOd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DatOdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOd' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DatOdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DatDoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDo' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DatDoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatDod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DatDodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDod' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DatDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefAD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.RefADColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefAD' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.RefADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firma' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdoklad() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.PdokladColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pdoklad' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.PdokladColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.PoznColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.PoznColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pozn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.Pozn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozn2' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.Pozn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.Kc0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc0' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.Kc0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.Kc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc1' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.Kc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.KcDPH1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH1' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.KcDPH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.Kc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc2' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.Kc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.KcDPH2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH2' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.KcDPH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.Kc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kc3' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.Kc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcDPH3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.KcDPH3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcDPH3' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.KcDPH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vyrizeno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.VyrizenoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vyrizeno' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.VyrizenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BDodano() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.BDodanoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDodano' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.BDodanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatSave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DatSaveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSave' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DatSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatStorn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DatStornColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatStorn' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DatStornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RelTPObj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.RelTPObjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelTPObj' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.RelTPObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypObj() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.TypObjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypObj' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.TypObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhObj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DruhObjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhObj' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DruhObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhPopis() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DruhPopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhPopis' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DruhPopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhObjDPopis() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DruhObjDPopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhObjDPopis' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DruhObjDPopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluSDph() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.SpoluSDphColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluSDph' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.SpoluSDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluDph() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.SpoluDphColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluDph' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.SpoluDphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpoluBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.SpoluBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpoluBezDPH' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.SpoluBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRokMes() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DatumRokMesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRokMes' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DatumRokMesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumRok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Obj_Napln.DatumRokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumRok' in table 'V_Obj_Napln' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Obj_Napln.DatumRokColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
