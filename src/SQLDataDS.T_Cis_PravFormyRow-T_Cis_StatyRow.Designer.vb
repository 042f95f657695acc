Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Cis_PravFormyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_PravFormy As T_Cis_PravFormyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPovinIcoNull()
            Me(Me.tableT_Cis_PravFormy.PovinIcoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_FirmyRows() As T_FirmyRow()
            If (Me.Table.ChildRelations("FK_T_Firmy_T_Cis_PravFormy") Is Nothing) Then
                Return New T_FirmyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Firmy_T_Cis_PravFormy")),T_FirmyRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_PripRetRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_PripRet As T_Cis_PripRetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_PripRet = CType(Me.Table,T_Cis_PripRetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPripRet() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_PripRet.KodPripRetColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_PripRet.KodPripRetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_PripRet.SpolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spol' in table 'T_Cis_PripRet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_PripRet.SpolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_PripRet.RokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rok' in table 'T_Cis_PripRet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_PripRet.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PripRetazec() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_PripRet.PripRetazecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PripRetazec' in table 'T_Cis_PripRet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_PripRet.PripRetazecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aktual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_PripRet.AktualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aktual' in table 'T_Cis_PripRet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_PripRet.AktualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Import() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_PripRet.ImportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Import' in table 'T_Cis_PripRet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_PripRet.ImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Databaza() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_PripRet.DatabazaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Databaza' in table 'T_Cis_PripRet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_PripRet.DatabazaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_PripRet.SpolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolNull()
            Me(Me.tableT_Cis_PripRet.SpolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRokNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_PripRet.RokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRokNull()
            Me(Me.tableT_Cis_PripRet.RokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPripRetazecNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_PripRet.PripRetazecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPripRetazecNull()
            Me(Me.tableT_Cis_PripRet.PripRetazecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAktualNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_PripRet.AktualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAktualNull()
            Me(Me.tableT_Cis_PripRet.AktualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_PripRet.ImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportNull()
            Me(Me.tableT_Cis_PripRet.ImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatabazaNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_PripRet.DatabazaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatabazaNull()
            Me(Me.tableT_Cis_PripRet.DatabazaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_RokyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_Roky As T_Cis_RokyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_Roky = CType(Me.Table,T_Cis_RokyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_Roky.RokColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_Roky.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Cis_RokyMesiaceRows() As T_Cis_RokyMesiaceRow()
            If (Me.Table.ChildRelations("FK_T_Cis_RokyMesiace_T_Cis_Roky") Is Nothing) Then
                Return New T_Cis_RokyMesiaceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Cis_RokyMesiace_T_Cis_Roky")),T_Cis_RokyMesiaceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Pracoviska_Plan_RocnyRows() As T_Pracoviska_Plan_RocnyRow()
            If (Me.Table.ChildRelations("FK_T_Pracoviska_Plan_T_Cis_Roky") Is Nothing) Then
                Return New T_Pracoviska_Plan_RocnyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Pracoviska_Plan_T_Cis_Roky")),T_Pracoviska_Plan_RocnyRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_RokyMesiaceRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_RokyMesiace As T_Cis_RokyMesiaceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_RokyMesiace = CType(Me.Table,T_Cis_RokyMesiaceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rok() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_RokyMesiace.RokColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_RokyMesiace.RokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesiac() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_RokyMesiace.MesiacColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_RokyMesiace.MesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Cis_RokyRow() As T_Cis_RokyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T_Cis_RokyMesiace_T_Cis_Roky")),T_Cis_RokyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T_Cis_RokyMesiace_T_Cis_Roky"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_PridHodnPlanRows() As T_PridHodnPlanRow()
            If (Me.Table.ChildRelations("FK_T_PridanaHodnota_T_Cis_RokyMesiace") Is Nothing) Then
                Return New T_PridHodnPlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_PridanaHodnota_T_Cis_RokyMesiace")),T_PridHodnPlanRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_SpolDruhObjDRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_SpolDruhObjD As T_Cis_SpolDruhObjDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_SpolDruhObjD = CType(Me.Table,T_Cis_SpolDruhObjDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodDruhObjD() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_SpolDruhObjD.KodDruhObjDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_SpolDruhObjD.KodDruhObjDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhObjDPopis() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_SpolDruhObjD.DruhObjDPopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhObjDPopis' in table 'T_Cis_SpolDruhObjD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_SpolDruhObjD.DruhObjDPopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDruhObjDPopisNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_SpolDruhObjD.DruhObjDPopisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDruhObjDPopisNull()
            Me(Me.tableT_Cis_SpolDruhObjD.DruhObjDPopisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Cis_DruhObjDRows() As T_Cis_DruhObjDRow()
            If (Me.Table.ChildRelations("FK_T_Cis_DruhObjD_T_Cis_SpolDruhObjD") Is Nothing) Then
                Return New T_Cis_DruhObjDRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Cis_DruhObjD_T_Cis_SpolDruhObjD")),T_Cis_DruhObjDRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_SpolocnostiRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_Spolocnosti As T_Cis_SpolocnostiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_Spolocnosti = CType(Me.Table,T_Cis_SpolocnostiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSpol() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_Spolocnosti.KodSpolColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_Spolocnosti.KodSpolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpolSkratka() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Spolocnosti.SpolSkratkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpolSkratka' in table 'T_Cis_Spolocnosti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Spolocnosti.SpolSkratkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpolCelyNazov() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Spolocnosti.SpolCelyNazovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpolCelyNazov' in table 'T_Cis_Spolocnosti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Spolocnosti.SpolCelyNazovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolSkratkaNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Spolocnosti.SpolSkratkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolSkratkaNull()
            Me(Me.tableT_Cis_Spolocnosti.SpolSkratkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpolCelyNazovNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Spolocnosti.SpolCelyNazovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpolCelyNazovNull()
            Me(Me.tableT_Cis_Spolocnosti.SpolCelyNazovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Cis_CisRadyFaRows() As T_Cis_CisRadyFaRow()
            If (Me.Table.ChildRelations("FK_T_Cis_CisRadyFa_T_Cis_Zavody") Is Nothing) Then
                Return New T_Cis_CisRadyFaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Cis_CisRadyFa_T_Cis_Zavody")),T_Cis_CisRadyFaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_Cis_DruhObjDRows() As T_Cis_DruhObjDRow()
            If (Me.Table.ChildRelations("FK_T_Cis_DruhObjD_T_Cis_DruhObjD") Is Nothing) Then
                Return New T_Cis_DruhObjDRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Cis_DruhObjD_T_Cis_DruhObjD")),T_Cis_DruhObjDRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_FaRows() As T_FaRow()
            If (Me.Table.ChildRelations("FK_T_Fa_T_Cis_Zavody") Is Nothing) Then
                Return New T_FaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Fa_T_Cis_Zavody")),T_FaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_UctDennikRows() As T_UctDennikRow()
            If (Me.Table.ChildRelations("FK_T_UctDennik_T_Cis_Zavody") Is Nothing) Then
                Return New T_UctDennikRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_UctDennik_T_Cis_Zavody")),T_UctDennikRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_Cis_StatyRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Cis_Staty As T_Cis_StatyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Cis_Staty = CType(Me.Table,T_Cis_StatyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodStat() As Integer
            Get
                Return CType(Me(Me.tableT_Cis_Staty.KodStatColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Cis_Staty.KodStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stat() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Staty.StatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stat' in table 'T_Cis_Staty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Staty.StatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodPohoda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Cis_Staty.KodPohodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodPohoda' in table 'T_Cis_Staty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Cis_Staty.KodPohodaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Staty.StatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatNull()
            Me(Me.tableT_Cis_Staty.StatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodPohodaNull() As Boolean
            Return Me.IsNull(Me.tableT_Cis_Staty.KodPohodaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodPohodaNull()
            Me(Me.tableT_Cis_Staty.KodPohodaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT_FirmyRows() As T_FirmyRow()
            If (Me.Table.ChildRelations("FK_T_Firmy_T_Cis_Staty") Is Nothing) Then
                Return New T_FirmyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T_Firmy_T_Cis_Staty")),T_FirmyRow())
            End If
        End Function
    End Class
    
End Class
