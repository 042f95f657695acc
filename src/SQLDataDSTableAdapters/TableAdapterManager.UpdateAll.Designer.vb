Option Strict Off
Option Explicit On

Namespace SQLDataDSTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As SQLDataDS) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me.__1_9_2022___31_12_2022TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me.__1_9_2022___31_12_2022TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._importArchitektovTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._importArchitektovTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._machineAlarmsTableTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._machineAlarmsTableTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._machineAlarmsTable_052023TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._machineAlarmsTable_052023TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._machineStateTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._machineStateTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._machineState_052023TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._machineState_052023TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._nemecky_hovoriaceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nemecky_hovoriaceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._programRuntimesTableTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._programRuntimesTableTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._programRuntimesTable_052023TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._programRuntimesTable_052023TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_CasAktualizacieTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_CasAktualizacieTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_AgendyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_AgendyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_CisRadyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_CisRadyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_CisRadyFaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_CisRadyFaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_DruhObjDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_DruhObjDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_DruhyPristTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_DruhyPristTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_IniTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_IniTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_KategorieZariadeniTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_KategorieZariadeniTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_ModulTypSuborTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_ModulTypSuborTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_ModulyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_ModulyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_ObjD_ZakOdkialTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_ObjD_ZakOdkialTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_PravFormyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_PravFormyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_PripRetTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_PripRetTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_RokyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_RokyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_RokyMesiaceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_RokyMesiaceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_SpolDruhObjDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_SpolDruhObjDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_SpolocnostiTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_SpolocnostiTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_StatyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_StatyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_StavyZariadeniaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_StavyZariadeniaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_TitulyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_TitulyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_TypObjTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_TypObjTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_TypSuborTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_TypSuborTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_TypyFirmyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_TypyFirmyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_TypyKontTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_TypyKontTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_VznikFirmyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_VznikFirmyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Cis_ZdrojeFirmyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Cis_ZdrojeFirmyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_DatovaZostavaPlanUdrzbyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_FaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_FaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_FirmyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_FirmyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Firmy_KontaktyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Firmy_KontaktyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Firmy_OsobyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Firmy_OsobyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Firmy_TypFirmyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Firmy_TypFirmyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Kalk_PracoviskaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Kalk_PracoviskaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_KoefZavOdPriemVykonovTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_KoefZavOdPriemVykonovTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_ObjTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_ObjTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Obj_PohodaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Obj_PohodaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Obj_PohodaZlucTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Obj_PohodaZlucTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_OperacieTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_OperacieTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Operacie_2017TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Operacie_2017TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_OperacieOdpisTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_OperacieOdpisTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_OperacieOdpis_2017TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_OperacieOdpis_2017TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_PostupyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_PostupyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Postupy_2017TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Postupy_2017TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_PracoviskaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_PracoviskaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Pracoviska_Plan_RocnyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Pracoviska_Plan_RocnyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_PridHodnPlanTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_PridHodnPlanTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_PrikazyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_PrikazyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_Prikazy_2017TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_Prikazy_2017TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_SuboryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_SuboryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_TPV2000_OdvOper_FullTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_TPV2000_OdvOper_FullTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_TPV2000_VydMat_FullTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_TPV2000_VydMat_FullTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_UctDennikTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_UctDennikTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_UzivateliaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_UzivateliaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_VykVyrMesPracTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_VykVyrMesPracTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_ZariadeniaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_ZariadeniaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_ZvarackyZaznamyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_ZvarackyZaznamyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            If ((Not (Me._t_ZvarackyZaznamyPoDnochTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._t_ZvarackyZaznamyPoDnochTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n string.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterM"& _ 
                        "anager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support trans"& _ 
                        "actions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me.__1_9_2022___31_12_2022TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me.__1_9_2022___31_12_2022TableAdapter, Me.__1_9_2022___31_12_2022TableAdapter.Connection)
                    Me.__1_9_2022___31_12_2022TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me.__1_9_2022___31_12_2022TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me.__1_9_2022___31_12_2022TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me.__1_9_2022___31_12_2022TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me.__1_9_2022___31_12_2022TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter, Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Connection)
                    Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter, Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Connection)
                    Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter, Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Connection)
                    Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter, Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Connection)
                    Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._importArchitektovTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._importArchitektovTableAdapter, Me._importArchitektovTableAdapter.Connection)
                    Me._importArchitektovTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._importArchitektovTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._importArchitektovTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._importArchitektovTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._importArchitektovTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._machineAlarmsTableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._machineAlarmsTableTableAdapter, Me._machineAlarmsTableTableAdapter.Connection)
                    Me._machineAlarmsTableTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._machineAlarmsTableTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._machineAlarmsTableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._machineAlarmsTableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._machineAlarmsTableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._machineAlarmsTable_052023TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._machineAlarmsTable_052023TableAdapter, Me._machineAlarmsTable_052023TableAdapter.Connection)
                    Me._machineAlarmsTable_052023TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._machineAlarmsTable_052023TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._machineAlarmsTable_052023TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._machineAlarmsTable_052023TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._machineAlarmsTable_052023TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._machineStateTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._machineStateTableAdapter, Me._machineStateTableAdapter.Connection)
                    Me._machineStateTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._machineStateTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._machineStateTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._machineStateTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._machineStateTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._machineState_052023TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._machineState_052023TableAdapter, Me._machineState_052023TableAdapter.Connection)
                    Me._machineState_052023TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._machineState_052023TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._machineState_052023TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._machineState_052023TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._machineState_052023TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nemecky_hovoriaceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nemecky_hovoriaceTableAdapter, Me._nemecky_hovoriaceTableAdapter.Connection)
                    Me._nemecky_hovoriaceTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._nemecky_hovoriaceTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._nemecky_hovoriaceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nemecky_hovoriaceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nemecky_hovoriaceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._programRuntimesTableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._programRuntimesTableTableAdapter, Me._programRuntimesTableTableAdapter.Connection)
                    Me._programRuntimesTableTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._programRuntimesTableTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._programRuntimesTableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._programRuntimesTableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._programRuntimesTableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._programRuntimesTable_052023TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._programRuntimesTable_052023TableAdapter, Me._programRuntimesTable_052023TableAdapter.Connection)
                    Me._programRuntimesTable_052023TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._programRuntimesTable_052023TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._programRuntimesTable_052023TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._programRuntimesTable_052023TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._programRuntimesTable_052023TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_CasAktualizacieTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_CasAktualizacieTableAdapter, Me._t_CasAktualizacieTableAdapter.Connection)
                    Me._t_CasAktualizacieTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_CasAktualizacieTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_CasAktualizacieTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_CasAktualizacieTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_CasAktualizacieTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_AgendyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_AgendyTableAdapter, Me._t_Cis_AgendyTableAdapter.Connection)
                    Me._t_Cis_AgendyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_AgendyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_AgendyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_AgendyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_AgendyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_CisRadyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_CisRadyTableAdapter, Me._t_Cis_CisRadyTableAdapter.Connection)
                    Me._t_Cis_CisRadyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_CisRadyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_CisRadyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_CisRadyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_CisRadyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_CisRadyFaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_CisRadyFaTableAdapter, Me._t_Cis_CisRadyFaTableAdapter.Connection)
                    Me._t_Cis_CisRadyFaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_CisRadyFaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_CisRadyFaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_CisRadyFaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_CisRadyFaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_DruhObjDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_DruhObjDTableAdapter, Me._t_Cis_DruhObjDTableAdapter.Connection)
                    Me._t_Cis_DruhObjDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_DruhObjDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_DruhObjDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_DruhObjDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_DruhObjDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_DruhyPristTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_DruhyPristTableAdapter, Me._t_Cis_DruhyPristTableAdapter.Connection)
                    Me._t_Cis_DruhyPristTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_DruhyPristTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_DruhyPristTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_DruhyPristTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_DruhyPristTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_IniTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_IniTableAdapter, Me._t_Cis_IniTableAdapter.Connection)
                    Me._t_Cis_IniTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_IniTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_IniTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_IniTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_IniTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_KategorieZariadeniTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_KategorieZariadeniTableAdapter, Me._t_Cis_KategorieZariadeniTableAdapter.Connection)
                    Me._t_Cis_KategorieZariadeniTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_KategorieZariadeniTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_KategorieZariadeniTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_KategorieZariadeniTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_KategorieZariadeniTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_ModulTypSuborTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_ModulTypSuborTableAdapter, Me._t_Cis_ModulTypSuborTableAdapter.Connection)
                    Me._t_Cis_ModulTypSuborTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_ModulTypSuborTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_ModulTypSuborTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_ModulTypSuborTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_ModulTypSuborTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_ModulyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_ModulyTableAdapter, Me._t_Cis_ModulyTableAdapter.Connection)
                    Me._t_Cis_ModulyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_ModulyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_ModulyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_ModulyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_ModulyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_ObjD_ZakOdkialTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_ObjD_ZakOdkialTableAdapter, Me._t_Cis_ObjD_ZakOdkialTableAdapter.Connection)
                    Me._t_Cis_ObjD_ZakOdkialTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_ObjD_ZakOdkialTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_ObjD_ZakOdkialTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_ObjD_ZakOdkialTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_ObjD_ZakOdkialTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_PravFormyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_PravFormyTableAdapter, Me._t_Cis_PravFormyTableAdapter.Connection)
                    Me._t_Cis_PravFormyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_PravFormyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_PravFormyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_PravFormyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_PravFormyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_PripRetTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_PripRetTableAdapter, Me._t_Cis_PripRetTableAdapter.Connection)
                    Me._t_Cis_PripRetTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_PripRetTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_PripRetTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_PripRetTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_PripRetTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_RokyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_RokyTableAdapter, Me._t_Cis_RokyTableAdapter.Connection)
                    Me._t_Cis_RokyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_RokyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_RokyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_RokyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_RokyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_RokyMesiaceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_RokyMesiaceTableAdapter, Me._t_Cis_RokyMesiaceTableAdapter.Connection)
                    Me._t_Cis_RokyMesiaceTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_RokyMesiaceTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_RokyMesiaceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_RokyMesiaceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_RokyMesiaceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_SpolDruhObjDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_SpolDruhObjDTableAdapter, Me._t_Cis_SpolDruhObjDTableAdapter.Connection)
                    Me._t_Cis_SpolDruhObjDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_SpolDruhObjDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_SpolDruhObjDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_SpolDruhObjDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_SpolDruhObjDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_SpolocnostiTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_SpolocnostiTableAdapter, Me._t_Cis_SpolocnostiTableAdapter.Connection)
                    Me._t_Cis_SpolocnostiTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_SpolocnostiTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_SpolocnostiTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_SpolocnostiTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_SpolocnostiTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_StatyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_StatyTableAdapter, Me._t_Cis_StatyTableAdapter.Connection)
                    Me._t_Cis_StatyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_StatyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_StatyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_StatyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_StatyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_StavyZariadeniaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_StavyZariadeniaTableAdapter, Me._t_Cis_StavyZariadeniaTableAdapter.Connection)
                    Me._t_Cis_StavyZariadeniaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_StavyZariadeniaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_StavyZariadeniaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_StavyZariadeniaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_StavyZariadeniaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_TitulyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_TitulyTableAdapter, Me._t_Cis_TitulyTableAdapter.Connection)
                    Me._t_Cis_TitulyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TitulyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_TitulyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_TitulyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_TitulyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_TypObjTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_TypObjTableAdapter, Me._t_Cis_TypObjTableAdapter.Connection)
                    Me._t_Cis_TypObjTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TypObjTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_TypObjTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_TypObjTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_TypObjTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_TypSuborTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_TypSuborTableAdapter, Me._t_Cis_TypSuborTableAdapter.Connection)
                    Me._t_Cis_TypSuborTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TypSuborTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_TypSuborTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_TypSuborTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_TypSuborTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_TypyFirmyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_TypyFirmyTableAdapter, Me._t_Cis_TypyFirmyTableAdapter.Connection)
                    Me._t_Cis_TypyFirmyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TypyFirmyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_TypyFirmyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_TypyFirmyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_TypyFirmyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_TypyKontTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_TypyKontTableAdapter, Me._t_Cis_TypyKontTableAdapter.Connection)
                    Me._t_Cis_TypyKontTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TypyKontTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_TypyKontTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_TypyKontTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_TypyKontTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_VznikFirmyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_VznikFirmyTableAdapter, Me._t_Cis_VznikFirmyTableAdapter.Connection)
                    Me._t_Cis_VznikFirmyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_VznikFirmyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_VznikFirmyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_VznikFirmyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_VznikFirmyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Cis_ZdrojeFirmyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Cis_ZdrojeFirmyTableAdapter, Me._t_Cis_ZdrojeFirmyTableAdapter.Connection)
                    Me._t_Cis_ZdrojeFirmyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_ZdrojeFirmyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Cis_ZdrojeFirmyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Cis_ZdrojeFirmyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Cis_ZdrojeFirmyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_DatovaZostavaPlanUdrzbyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_DatovaZostavaPlanUdrzbyTableAdapter, Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Connection)
                    Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_FaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_FaTableAdapter, Me._t_FaTableAdapter.Connection)
                    Me._t_FaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_FaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_FaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_FaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_FaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_FirmyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_FirmyTableAdapter, Me._t_FirmyTableAdapter.Connection)
                    Me._t_FirmyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_FirmyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_FirmyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_FirmyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_FirmyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Firmy_KontaktyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Firmy_KontaktyTableAdapter, Me._t_Firmy_KontaktyTableAdapter.Connection)
                    Me._t_Firmy_KontaktyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Firmy_KontaktyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Firmy_KontaktyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Firmy_KontaktyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Firmy_KontaktyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Firmy_OsobyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Firmy_OsobyTableAdapter, Me._t_Firmy_OsobyTableAdapter.Connection)
                    Me._t_Firmy_OsobyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Firmy_OsobyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Firmy_OsobyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Firmy_OsobyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Firmy_OsobyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Firmy_TypFirmyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Firmy_TypFirmyTableAdapter, Me._t_Firmy_TypFirmyTableAdapter.Connection)
                    Me._t_Firmy_TypFirmyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Firmy_TypFirmyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Firmy_TypFirmyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Firmy_TypFirmyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Firmy_TypFirmyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Kalk_PracoviskaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Kalk_PracoviskaTableAdapter, Me._t_Kalk_PracoviskaTableAdapter.Connection)
                    Me._t_Kalk_PracoviskaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Kalk_PracoviskaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Kalk_PracoviskaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Kalk_PracoviskaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Kalk_PracoviskaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_KoefZavOdPriemVykonovTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_KoefZavOdPriemVykonovTableAdapter, Me._t_KoefZavOdPriemVykonovTableAdapter.Connection)
                    Me._t_KoefZavOdPriemVykonovTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_KoefZavOdPriemVykonovTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_KoefZavOdPriemVykonovTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_KoefZavOdPriemVykonovTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_KoefZavOdPriemVykonovTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_ObjTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_ObjTableAdapter, Me._t_ObjTableAdapter.Connection)
                    Me._t_ObjTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_ObjTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_ObjTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_ObjTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_ObjTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Obj_PohodaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Obj_PohodaTableAdapter, Me._t_Obj_PohodaTableAdapter.Connection)
                    Me._t_Obj_PohodaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Obj_PohodaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Obj_PohodaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Obj_PohodaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Obj_PohodaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Obj_PohodaZlucTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Obj_PohodaZlucTableAdapter, Me._t_Obj_PohodaZlucTableAdapter.Connection)
                    Me._t_Obj_PohodaZlucTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Obj_PohodaZlucTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Obj_PohodaZlucTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Obj_PohodaZlucTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Obj_PohodaZlucTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_OperacieTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_OperacieTableAdapter, Me._t_OperacieTableAdapter.Connection)
                    Me._t_OperacieTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_OperacieTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_OperacieTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_OperacieTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_OperacieTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Operacie_2017TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Operacie_2017TableAdapter, Me._t_Operacie_2017TableAdapter.Connection)
                    Me._t_Operacie_2017TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Operacie_2017TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Operacie_2017TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Operacie_2017TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Operacie_2017TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_OperacieOdpisTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_OperacieOdpisTableAdapter, Me._t_OperacieOdpisTableAdapter.Connection)
                    Me._t_OperacieOdpisTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_OperacieOdpisTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_OperacieOdpisTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_OperacieOdpisTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_OperacieOdpisTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_OperacieOdpis_2017TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_OperacieOdpis_2017TableAdapter, Me._t_OperacieOdpis_2017TableAdapter.Connection)
                    Me._t_OperacieOdpis_2017TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_OperacieOdpis_2017TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_OperacieOdpis_2017TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_OperacieOdpis_2017TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_OperacieOdpis_2017TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_PostupyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_PostupyTableAdapter, Me._t_PostupyTableAdapter.Connection)
                    Me._t_PostupyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_PostupyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_PostupyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_PostupyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_PostupyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Postupy_2017TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Postupy_2017TableAdapter, Me._t_Postupy_2017TableAdapter.Connection)
                    Me._t_Postupy_2017TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Postupy_2017TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Postupy_2017TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Postupy_2017TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Postupy_2017TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_PracoviskaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_PracoviskaTableAdapter, Me._t_PracoviskaTableAdapter.Connection)
                    Me._t_PracoviskaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_PracoviskaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_PracoviskaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_PracoviskaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_PracoviskaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Pracoviska_Plan_RocnyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Pracoviska_Plan_RocnyTableAdapter, Me._t_Pracoviska_Plan_RocnyTableAdapter.Connection)
                    Me._t_Pracoviska_Plan_RocnyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Pracoviska_Plan_RocnyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Pracoviska_Plan_RocnyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Pracoviska_Plan_RocnyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Pracoviska_Plan_RocnyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_PridHodnPlanTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_PridHodnPlanTableAdapter, Me._t_PridHodnPlanTableAdapter.Connection)
                    Me._t_PridHodnPlanTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_PridHodnPlanTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_PridHodnPlanTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_PridHodnPlanTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_PridHodnPlanTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_PrikazyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_PrikazyTableAdapter, Me._t_PrikazyTableAdapter.Connection)
                    Me._t_PrikazyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_PrikazyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_PrikazyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_PrikazyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_PrikazyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_Prikazy_2017TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_Prikazy_2017TableAdapter, Me._t_Prikazy_2017TableAdapter.Connection)
                    Me._t_Prikazy_2017TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Prikazy_2017TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_Prikazy_2017TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_Prikazy_2017TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_Prikazy_2017TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_SuboryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_SuboryTableAdapter, Me._t_SuboryTableAdapter.Connection)
                    Me._t_SuboryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_SuboryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_SuboryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_SuboryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_SuboryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_TPV2000_OdvOper_FullTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_TPV2000_OdvOper_FullTableAdapter, Me._t_TPV2000_OdvOper_FullTableAdapter.Connection)
                    Me._t_TPV2000_OdvOper_FullTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_TPV2000_OdvOper_FullTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_TPV2000_OdvOper_FullTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_TPV2000_OdvOper_FullTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_TPV2000_OdvOper_FullTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_TPV2000_VydMat_FullTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_TPV2000_VydMat_FullTableAdapter, Me._t_TPV2000_VydMat_FullTableAdapter.Connection)
                    Me._t_TPV2000_VydMat_FullTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_TPV2000_VydMat_FullTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_TPV2000_VydMat_FullTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_TPV2000_VydMat_FullTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_TPV2000_VydMat_FullTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_UctDennikTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_UctDennikTableAdapter, Me._t_UctDennikTableAdapter.Connection)
                    Me._t_UctDennikTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_UctDennikTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_UctDennikTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_UctDennikTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_UctDennikTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_UzivateliaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_UzivateliaTableAdapter, Me._t_UzivateliaTableAdapter.Connection)
                    Me._t_UzivateliaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_UzivateliaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_UzivateliaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_UzivateliaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_UzivateliaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_VykVyrMesPracTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_VykVyrMesPracTableAdapter, Me._t_VykVyrMesPracTableAdapter.Connection)
                    Me._t_VykVyrMesPracTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_VykVyrMesPracTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_VykVyrMesPracTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_VykVyrMesPracTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_VykVyrMesPracTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_ZariadeniaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_ZariadeniaTableAdapter, Me._t_ZariadeniaTableAdapter.Connection)
                    Me._t_ZariadeniaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_ZariadeniaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_ZariadeniaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_ZariadeniaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_ZariadeniaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_ZvarackyZaznamyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_ZvarackyZaznamyTableAdapter, Me._t_ZvarackyZaznamyTableAdapter.Connection)
                    Me._t_ZvarackyZaznamyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_ZvarackyZaznamyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_ZvarackyZaznamyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_ZvarackyZaznamyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_ZvarackyZaznamyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t_ZvarackyZaznamyPoDnochTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t_ZvarackyZaznamyPoDnochTableAdapter, Me._t_ZvarackyZaznamyPoDnochTableAdapter.Connection)
                    Me._t_ZvarackyZaznamyPoDnochTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t_ZvarackyZaznamyPoDnochTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t_ZvarackyZaznamyPoDnochTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t_ZvarackyZaznamyPoDnochTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t_ZvarackyZaznamyPoDnochTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me.__1_9_2022___31_12_2022TableAdapter) Is Nothing) Then
                    Me.__1_9_2022___31_12_2022TableAdapter.Connection = CType(revertConnections(Me.__1_9_2022___31_12_2022TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me.__1_9_2022___31_12_2022TableAdapter.Transaction = Nothing
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter) Is Nothing) Then
                    Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Connection = CType(revertConnections(Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Transaction = Nothing
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter) Is Nothing) Then
                    Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Connection = CType(revertConnections(Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Transaction = Nothing
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter) Is Nothing) Then
                    Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Connection = CType(revertConnections(Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Transaction = Nothing
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter) Is Nothing) Then
                    Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Connection = CType(revertConnections(Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._importArchitektovTableAdapter) Is Nothing) Then
                    Me._importArchitektovTableAdapter.Connection = CType(revertConnections(Me._importArchitektovTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._importArchitektovTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._machineAlarmsTableTableAdapter) Is Nothing) Then
                    Me._machineAlarmsTableTableAdapter.Connection = CType(revertConnections(Me._machineAlarmsTableTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._machineAlarmsTableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._machineAlarmsTable_052023TableAdapter) Is Nothing) Then
                    Me._machineAlarmsTable_052023TableAdapter.Connection = CType(revertConnections(Me._machineAlarmsTable_052023TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._machineAlarmsTable_052023TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._machineStateTableAdapter) Is Nothing) Then
                    Me._machineStateTableAdapter.Connection = CType(revertConnections(Me._machineStateTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._machineStateTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._machineState_052023TableAdapter) Is Nothing) Then
                    Me._machineState_052023TableAdapter.Connection = CType(revertConnections(Me._machineState_052023TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._machineState_052023TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nemecky_hovoriaceTableAdapter) Is Nothing) Then
                    Me._nemecky_hovoriaceTableAdapter.Connection = CType(revertConnections(Me._nemecky_hovoriaceTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._nemecky_hovoriaceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._programRuntimesTableTableAdapter) Is Nothing) Then
                    Me._programRuntimesTableTableAdapter.Connection = CType(revertConnections(Me._programRuntimesTableTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._programRuntimesTableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._programRuntimesTable_052023TableAdapter) Is Nothing) Then
                    Me._programRuntimesTable_052023TableAdapter.Connection = CType(revertConnections(Me._programRuntimesTable_052023TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._programRuntimesTable_052023TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_CasAktualizacieTableAdapter) Is Nothing) Then
                    Me._t_CasAktualizacieTableAdapter.Connection = CType(revertConnections(Me._t_CasAktualizacieTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_CasAktualizacieTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_AgendyTableAdapter) Is Nothing) Then
                    Me._t_Cis_AgendyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_AgendyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_AgendyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_CisRadyTableAdapter) Is Nothing) Then
                    Me._t_Cis_CisRadyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_CisRadyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_CisRadyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_CisRadyFaTableAdapter) Is Nothing) Then
                    Me._t_Cis_CisRadyFaTableAdapter.Connection = CType(revertConnections(Me._t_Cis_CisRadyFaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_CisRadyFaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_DruhObjDTableAdapter) Is Nothing) Then
                    Me._t_Cis_DruhObjDTableAdapter.Connection = CType(revertConnections(Me._t_Cis_DruhObjDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_DruhObjDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_DruhyPristTableAdapter) Is Nothing) Then
                    Me._t_Cis_DruhyPristTableAdapter.Connection = CType(revertConnections(Me._t_Cis_DruhyPristTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_DruhyPristTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_IniTableAdapter) Is Nothing) Then
                    Me._t_Cis_IniTableAdapter.Connection = CType(revertConnections(Me._t_Cis_IniTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_IniTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_KategorieZariadeniTableAdapter) Is Nothing) Then
                    Me._t_Cis_KategorieZariadeniTableAdapter.Connection = CType(revertConnections(Me._t_Cis_KategorieZariadeniTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_KategorieZariadeniTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_ModulTypSuborTableAdapter) Is Nothing) Then
                    Me._t_Cis_ModulTypSuborTableAdapter.Connection = CType(revertConnections(Me._t_Cis_ModulTypSuborTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_ModulTypSuborTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_ModulyTableAdapter) Is Nothing) Then
                    Me._t_Cis_ModulyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_ModulyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_ModulyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_ObjD_ZakOdkialTableAdapter) Is Nothing) Then
                    Me._t_Cis_ObjD_ZakOdkialTableAdapter.Connection = CType(revertConnections(Me._t_Cis_ObjD_ZakOdkialTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_ObjD_ZakOdkialTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_PravFormyTableAdapter) Is Nothing) Then
                    Me._t_Cis_PravFormyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_PravFormyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_PravFormyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_PripRetTableAdapter) Is Nothing) Then
                    Me._t_Cis_PripRetTableAdapter.Connection = CType(revertConnections(Me._t_Cis_PripRetTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_PripRetTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_RokyTableAdapter) Is Nothing) Then
                    Me._t_Cis_RokyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_RokyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_RokyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_RokyMesiaceTableAdapter) Is Nothing) Then
                    Me._t_Cis_RokyMesiaceTableAdapter.Connection = CType(revertConnections(Me._t_Cis_RokyMesiaceTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_RokyMesiaceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_SpolDruhObjDTableAdapter) Is Nothing) Then
                    Me._t_Cis_SpolDruhObjDTableAdapter.Connection = CType(revertConnections(Me._t_Cis_SpolDruhObjDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_SpolDruhObjDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_SpolocnostiTableAdapter) Is Nothing) Then
                    Me._t_Cis_SpolocnostiTableAdapter.Connection = CType(revertConnections(Me._t_Cis_SpolocnostiTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_SpolocnostiTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_StatyTableAdapter) Is Nothing) Then
                    Me._t_Cis_StatyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_StatyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_StatyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_StavyZariadeniaTableAdapter) Is Nothing) Then
                    Me._t_Cis_StavyZariadeniaTableAdapter.Connection = CType(revertConnections(Me._t_Cis_StavyZariadeniaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_StavyZariadeniaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_TitulyTableAdapter) Is Nothing) Then
                    Me._t_Cis_TitulyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_TitulyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TitulyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_TypObjTableAdapter) Is Nothing) Then
                    Me._t_Cis_TypObjTableAdapter.Connection = CType(revertConnections(Me._t_Cis_TypObjTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TypObjTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_TypSuborTableAdapter) Is Nothing) Then
                    Me._t_Cis_TypSuborTableAdapter.Connection = CType(revertConnections(Me._t_Cis_TypSuborTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TypSuborTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_TypyFirmyTableAdapter) Is Nothing) Then
                    Me._t_Cis_TypyFirmyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_TypyFirmyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TypyFirmyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_TypyKontTableAdapter) Is Nothing) Then
                    Me._t_Cis_TypyKontTableAdapter.Connection = CType(revertConnections(Me._t_Cis_TypyKontTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_TypyKontTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_VznikFirmyTableAdapter) Is Nothing) Then
                    Me._t_Cis_VznikFirmyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_VznikFirmyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_VznikFirmyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Cis_ZdrojeFirmyTableAdapter) Is Nothing) Then
                    Me._t_Cis_ZdrojeFirmyTableAdapter.Connection = CType(revertConnections(Me._t_Cis_ZdrojeFirmyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Cis_ZdrojeFirmyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_DatovaZostavaPlanUdrzbyTableAdapter) Is Nothing) Then
                    Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Connection = CType(revertConnections(Me._t_DatovaZostavaPlanUdrzbyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_FaTableAdapter) Is Nothing) Then
                    Me._t_FaTableAdapter.Connection = CType(revertConnections(Me._t_FaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_FaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_FirmyTableAdapter) Is Nothing) Then
                    Me._t_FirmyTableAdapter.Connection = CType(revertConnections(Me._t_FirmyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_FirmyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Firmy_KontaktyTableAdapter) Is Nothing) Then
                    Me._t_Firmy_KontaktyTableAdapter.Connection = CType(revertConnections(Me._t_Firmy_KontaktyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Firmy_KontaktyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Firmy_OsobyTableAdapter) Is Nothing) Then
                    Me._t_Firmy_OsobyTableAdapter.Connection = CType(revertConnections(Me._t_Firmy_OsobyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Firmy_OsobyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Firmy_TypFirmyTableAdapter) Is Nothing) Then
                    Me._t_Firmy_TypFirmyTableAdapter.Connection = CType(revertConnections(Me._t_Firmy_TypFirmyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Firmy_TypFirmyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Kalk_PracoviskaTableAdapter) Is Nothing) Then
                    Me._t_Kalk_PracoviskaTableAdapter.Connection = CType(revertConnections(Me._t_Kalk_PracoviskaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Kalk_PracoviskaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_KoefZavOdPriemVykonovTableAdapter) Is Nothing) Then
                    Me._t_KoefZavOdPriemVykonovTableAdapter.Connection = CType(revertConnections(Me._t_KoefZavOdPriemVykonovTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_KoefZavOdPriemVykonovTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_ObjTableAdapter) Is Nothing) Then
                    Me._t_ObjTableAdapter.Connection = CType(revertConnections(Me._t_ObjTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_ObjTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Obj_PohodaTableAdapter) Is Nothing) Then
                    Me._t_Obj_PohodaTableAdapter.Connection = CType(revertConnections(Me._t_Obj_PohodaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Obj_PohodaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Obj_PohodaZlucTableAdapter) Is Nothing) Then
                    Me._t_Obj_PohodaZlucTableAdapter.Connection = CType(revertConnections(Me._t_Obj_PohodaZlucTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Obj_PohodaZlucTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_OperacieTableAdapter) Is Nothing) Then
                    Me._t_OperacieTableAdapter.Connection = CType(revertConnections(Me._t_OperacieTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_OperacieTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Operacie_2017TableAdapter) Is Nothing) Then
                    Me._t_Operacie_2017TableAdapter.Connection = CType(revertConnections(Me._t_Operacie_2017TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Operacie_2017TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_OperacieOdpisTableAdapter) Is Nothing) Then
                    Me._t_OperacieOdpisTableAdapter.Connection = CType(revertConnections(Me._t_OperacieOdpisTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_OperacieOdpisTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_OperacieOdpis_2017TableAdapter) Is Nothing) Then
                    Me._t_OperacieOdpis_2017TableAdapter.Connection = CType(revertConnections(Me._t_OperacieOdpis_2017TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_OperacieOdpis_2017TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_PostupyTableAdapter) Is Nothing) Then
                    Me._t_PostupyTableAdapter.Connection = CType(revertConnections(Me._t_PostupyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_PostupyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Postupy_2017TableAdapter) Is Nothing) Then
                    Me._t_Postupy_2017TableAdapter.Connection = CType(revertConnections(Me._t_Postupy_2017TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Postupy_2017TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_PracoviskaTableAdapter) Is Nothing) Then
                    Me._t_PracoviskaTableAdapter.Connection = CType(revertConnections(Me._t_PracoviskaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_PracoviskaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Pracoviska_Plan_RocnyTableAdapter) Is Nothing) Then
                    Me._t_Pracoviska_Plan_RocnyTableAdapter.Connection = CType(revertConnections(Me._t_Pracoviska_Plan_RocnyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Pracoviska_Plan_RocnyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_PridHodnPlanTableAdapter) Is Nothing) Then
                    Me._t_PridHodnPlanTableAdapter.Connection = CType(revertConnections(Me._t_PridHodnPlanTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_PridHodnPlanTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_PrikazyTableAdapter) Is Nothing) Then
                    Me._t_PrikazyTableAdapter.Connection = CType(revertConnections(Me._t_PrikazyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_PrikazyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_Prikazy_2017TableAdapter) Is Nothing) Then
                    Me._t_Prikazy_2017TableAdapter.Connection = CType(revertConnections(Me._t_Prikazy_2017TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_Prikazy_2017TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_SuboryTableAdapter) Is Nothing) Then
                    Me._t_SuboryTableAdapter.Connection = CType(revertConnections(Me._t_SuboryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_SuboryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_TPV2000_OdvOper_FullTableAdapter) Is Nothing) Then
                    Me._t_TPV2000_OdvOper_FullTableAdapter.Connection = CType(revertConnections(Me._t_TPV2000_OdvOper_FullTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_TPV2000_OdvOper_FullTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_TPV2000_VydMat_FullTableAdapter) Is Nothing) Then
                    Me._t_TPV2000_VydMat_FullTableAdapter.Connection = CType(revertConnections(Me._t_TPV2000_VydMat_FullTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_TPV2000_VydMat_FullTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_UctDennikTableAdapter) Is Nothing) Then
                    Me._t_UctDennikTableAdapter.Connection = CType(revertConnections(Me._t_UctDennikTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_UctDennikTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_UzivateliaTableAdapter) Is Nothing) Then
                    Me._t_UzivateliaTableAdapter.Connection = CType(revertConnections(Me._t_UzivateliaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_UzivateliaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_VykVyrMesPracTableAdapter) Is Nothing) Then
                    Me._t_VykVyrMesPracTableAdapter.Connection = CType(revertConnections(Me._t_VykVyrMesPracTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_VykVyrMesPracTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_ZariadeniaTableAdapter) Is Nothing) Then
                    Me._t_ZariadeniaTableAdapter.Connection = CType(revertConnections(Me._t_ZariadeniaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_ZariadeniaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_ZvarackyZaznamyTableAdapter) Is Nothing) Then
                    Me._t_ZvarackyZaznamyTableAdapter.Connection = CType(revertConnections(Me._t_ZvarackyZaznamyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_ZvarackyZaznamyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t_ZvarackyZaznamyPoDnochTableAdapter) Is Nothing) Then
                    Me._t_ZvarackyZaznamyPoDnochTableAdapter.Connection = CType(revertConnections(Me._t_ZvarackyZaznamyPoDnochTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t_ZvarackyZaznamyPoDnochTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
