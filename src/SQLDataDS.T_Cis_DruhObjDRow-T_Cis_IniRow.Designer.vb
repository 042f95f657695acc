Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Cis_DruhObjDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpolDruhObjO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_DruhObjD.SpolDruhObjOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpolDruhObjO' in table 'T_Cis_DruhObjD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_DruhObjD.SpolDruhObjOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZakazkaOdkial() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_DruhObjD.ZakazkaOdkialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZakazkaOdkial' in table 'T_Cis_DruhObjD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_DruhObjD.ZakazkaOdkialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_SpolocnostiRow() As T_Cis_SpolocnostiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Cis_DruhObjD_T_Cis_DruhObjD")),T_Cis_SpolocnostiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Cis_DruhObjD_T_Cis_DruhObjD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_ObjD_ZakOdkialRow() As T_Cis_ObjD_ZakOdkialRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Cis_DruhObjD_T_Cis_ObjD_ZakOdkial")),T_Cis_ObjD_ZakOdkialRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Cis_DruhObjD_T_Cis_ObjD_ZakOdkial"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_SpolDruhObjDRow() As T_Cis_SpolDruhObjDRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Cis_DruhObjD_T_Cis_SpolDruhObjD")),T_Cis_SpolDruhObjDRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Cis_DruhObjD_T_Cis_SpolDruhObjD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_DruhObjD.SpolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolNull()
            Me(Me.tableT_Cis_DruhObjD.SpolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTextKodNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_DruhObjD.TextKodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTextKodNull()
            Me(Me.tableT_Cis_DruhObjD.TextKodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDruhPopisNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_DruhObjD.DruhPopisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDruhPopisNull()
            Me(Me.tableT_Cis_DruhObjD.DruhPopisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolDruhObjONull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_DruhObjD.SpolDruhObjOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolDruhObjONull()
            Me(Me.tableT_Cis_DruhObjD.SpolDruhObjOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZakazkaOdkialNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_DruhObjD.ZakazkaOdkialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZakazkaOdkialNull()
            Me(Me.tableT_Cis_DruhObjD.ZakazkaOdkialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_ObjRows() As T_ObjRow()
            If (Me.Table.ChildRelations("FK_T_Obj_T_Cis_DruhObjD") Is Nothing) Then
                Return New T_ObjRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Obj_T_Cis_DruhObjD")),T_ObjRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_DruhyPristRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_DruhyPrist As T_Cis_DruhyPristDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_DruhyPrist = CType(Me.Table,T_Cis_DruhyPristDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodDruhPrist() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_DruhyPrist.KodDruhPristColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_DruhyPrist.KodDruhPristColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prist() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_DruhyPrist.PristColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prist' in table 'T_Cis_DruhyPrist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_DruhyPrist.PristColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PristSkratka() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_DruhyPrist.PristSkratkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PristSkratka' in table 'T_Cis_DruhyPrist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_DruhyPrist.PristSkratkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPristNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_DruhyPrist.PristColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPristNull()
            Me(Me.tableT_Cis_DruhyPrist.PristColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPristSkratkaNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_DruhyPrist.PristSkratkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPristSkratkaNull()
            Me(Me.tableT_Cis_DruhyPrist.PristSkratkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_UzivateliaRowsByFK_T_Uzivatelia_T_Cis_DruhyPrist() As T_UzivateliaRow()
            If (Me.Table.ChildRelations("FK_T_Uzivatelia_T_Cis_DruhyPrist") Is Nothing) Then
                Return New T_UzivateliaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Uzivatelia_T_Cis_DruhyPrist")),T_UzivateliaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_UzivateliaRowsByFK_T_Uzivatelia_T_Cis_DruhyPrist1() As T_UzivateliaRow()
            If (Me.Table.ChildRelations("FK_T_Uzivatelia_T_Cis_DruhyPrist1") Is Nothing) Then
                Return New T_UzivateliaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Uzivatelia_T_Cis_DruhyPrist1")),T_UzivateliaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_UzivateliaRowsByFK_T_Uzivatelia_T_Cis_DruhyPrist2() As T_UzivateliaRow()
            If (Me.Table.ChildRelations("FK_T_Uzivatelia_T_Cis_DruhyPrist2") Is Nothing) Then
                Return New T_UzivateliaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Uzivatelia_T_Cis_DruhyPrist2")),T_UzivateliaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_UzivateliaRowsByFK_T_Uzivatelia_T_Cis_DruhyPrist3() As T_UzivateliaRow()
            If (Me.Table.ChildRelations("FK_T_Uzivatelia_T_Cis_DruhyPrist3") Is Nothing) Then
                Return New T_UzivateliaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Uzivatelia_T_Cis_DruhyPrist3")),T_UzivateliaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Cis_IniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_Ini As T_Cis_IniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_Ini = CType(Me.Table,T_Cis_IniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodCisIni() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_Ini.KodCisIniColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_Ini.KodCisIniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KalkAdr() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.KalkAdrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KalkAdr' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.KalkAdrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoImportRok1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.AutoImportRok1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoImportRok1' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.AutoImportRok1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoImportRok2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.AutoImportRok2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoImportRok2' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.AutoImportRok2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeziImport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.BeziImportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeziImport' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.BeziImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KtoImport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.KtoImportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KtoImport' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.KtoImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KedyImport() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.KedyImportColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KedyImport' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.KedyImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCImport() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.PCImportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCImport' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.PCImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunAutoImport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.RunAutoImportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunAutoImport' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.RunAutoImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoImportHodina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.AutoImportHodinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoImportHodina' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.AutoImportHodinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoImportMinuta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.AutoImportMinutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoImportMinuta' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.AutoImportMinutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RootAdresar() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.RootAdresarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RootAdresar' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.RootAdresarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjRokAutoImport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Ini.ObjRokAutoImportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObjRokAutoImport' in table 'T_Cis_Ini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Ini.ObjRokAutoImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_UzivateliaRow() As T_UzivateliaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Cis_Ini_T_Uzivatelia")),T_UzivateliaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Cis_Ini_T_Uzivatelia"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKalkAdrNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Ini.KalkAdrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKalkAdrNull()
            Me(Me.tableT_Cis_Ini.KalkAdrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAutoImportRok1Null() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Ini.AutoImportRok1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAutoImportRok1Null()
            Me(Me.tableT_Cis_Ini.AutoImportRok1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAutoImportRok2Null() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Ini.AutoImportRok2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAutoImportRok2Null()
            Me(Me.tableT_Cis_Ini.AutoImportRok2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBeziImportNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Ini.BeziImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBeziImportNull()
            Me(Me.tableT_Cis_Ini.BeziImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKtoImportNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Ini.KtoImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKtoImportNull()
            Me(Me.tableT_Cis_Ini.KtoImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKedyImportNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Ini.KedyImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKedyImportNull()
            Me(Me.tableT_Cis_Ini.KedyImportColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
