Option Strict Off
Option Explicit On

Namespace SQLDataDSTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me.__1_9_2022___31_12_2022TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me.__1_9_2022___31_12_2022TableAdapter.Connection) Is Nothing)) Then
                    Return Me.__1_9_2022___31_12_2022TableAdapter.Connection
                End If
                If ((Not (Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Connection) Is Nothing)) Then
                    Return Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Connection
                End If
                If ((Not (Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Connection) Is Nothing)) Then
                    Return Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Connection
                End If
                If ((Not (Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Connection) Is Nothing)) Then
                    Return Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Connection
                End If
                If ((Not (Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Connection) Is Nothing)) Then
                    Return Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Connection
                End If
                If ((Not (Me._importArchitektovTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._importArchitektovTableAdapter.Connection) Is Nothing)) Then
                    Return Me._importArchitektovTableAdapter.Connection
                End If
                If ((Not (Me._machineAlarmsTableTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._machineAlarmsTableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._machineAlarmsTableTableAdapter.Connection
                End If
                If ((Not (Me._machineAlarmsTable_052023TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._machineAlarmsTable_052023TableAdapter.Connection) Is Nothing)) Then
                    Return Me._machineAlarmsTable_052023TableAdapter.Connection
                End If
                If ((Not (Me._machineStateTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._machineStateTableAdapter.Connection) Is Nothing)) Then
                    Return Me._machineStateTableAdapter.Connection
                End If
                If ((Not (Me._machineState_052023TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._machineState_052023TableAdapter.Connection) Is Nothing)) Then
                    Return Me._machineState_052023TableAdapter.Connection
                End If
                If ((Not (Me._nemecky_hovoriaceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nemecky_hovoriaceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nemecky_hovoriaceTableAdapter.Connection
                End If
                If ((Not (Me._programRuntimesTableTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._programRuntimesTableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._programRuntimesTableTableAdapter.Connection
                End If
                If ((Not (Me._programRuntimesTable_052023TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._programRuntimesTable_052023TableAdapter.Connection) Is Nothing)) Then
                    Return Me._programRuntimesTable_052023TableAdapter.Connection
                End If
                If ((Not (Me._t_CasAktualizacieTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_CasAktualizacieTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_CasAktualizacieTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_AgendyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_AgendyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_AgendyTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_CisRadyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_CisRadyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_CisRadyTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_CisRadyFaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_CisRadyFaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_CisRadyFaTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_DruhObjDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_DruhObjDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_DruhObjDTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_DruhyPristTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_DruhyPristTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_DruhyPristTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_IniTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_IniTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_IniTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_KategorieZariadeniTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_KategorieZariadeniTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_KategorieZariadeniTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_ModulTypSuborTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_ModulTypSuborTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_ModulTypSuborTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_ModulyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_ModulyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_ModulyTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_ObjD_ZakOdkialTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_ObjD_ZakOdkialTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_ObjD_ZakOdkialTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_PravFormyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_PravFormyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_PravFormyTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_PripRetTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_PripRetTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_PripRetTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_RokyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_RokyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_RokyTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_RokyMesiaceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_RokyMesiaceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_RokyMesiaceTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_SpolDruhObjDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_SpolDruhObjDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_SpolDruhObjDTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_SpolocnostiTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_SpolocnostiTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_SpolocnostiTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_StatyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_StatyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_StatyTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_StavyZariadeniaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_StavyZariadeniaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_StavyZariadeniaTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_TitulyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_TitulyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_TitulyTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_TypObjTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_TypObjTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_TypObjTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_TypSuborTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_TypSuborTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_TypSuborTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_TypyFirmyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_TypyFirmyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_TypyFirmyTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_TypyKontTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_TypyKontTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_TypyKontTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_VznikFirmyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_VznikFirmyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_VznikFirmyTableAdapter.Connection
                End If
                If ((Not (Me._t_Cis_ZdrojeFirmyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Cis_ZdrojeFirmyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Cis_ZdrojeFirmyTableAdapter.Connection
                End If
                If ((Not (Me._t_DatovaZostavaPlanUdrzbyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Connection
                End If
                If ((Not (Me._t_FaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_FaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_FaTableAdapter.Connection
                End If
                If ((Not (Me._t_FirmyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_FirmyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_FirmyTableAdapter.Connection
                End If
                If ((Not (Me._t_Firmy_KontaktyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Firmy_KontaktyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Firmy_KontaktyTableAdapter.Connection
                End If
                If ((Not (Me._t_Firmy_OsobyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Firmy_OsobyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Firmy_OsobyTableAdapter.Connection
                End If
                If ((Not (Me._t_Firmy_TypFirmyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Firmy_TypFirmyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Firmy_TypFirmyTableAdapter.Connection
                End If
                If ((Not (Me._t_Kalk_PracoviskaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Kalk_PracoviskaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Kalk_PracoviskaTableAdapter.Connection
                End If
                If ((Not (Me._t_KoefZavOdPriemVykonovTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_KoefZavOdPriemVykonovTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_KoefZavOdPriemVykonovTableAdapter.Connection
                End If
                If ((Not (Me._t_ObjTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_ObjTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_ObjTableAdapter.Connection
                End If
                If ((Not (Me._t_Obj_PohodaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Obj_PohodaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Obj_PohodaTableAdapter.Connection
                End If
                If ((Not (Me._t_Obj_PohodaZlucTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Obj_PohodaZlucTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Obj_PohodaZlucTableAdapter.Connection
                End If
                If ((Not (Me._t_OperacieTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_OperacieTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_OperacieTableAdapter.Connection
                End If
                If ((Not (Me._t_Operacie_2017TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Operacie_2017TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Operacie_2017TableAdapter.Connection
                End If
                If ((Not (Me._t_OperacieOdpisTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_OperacieOdpisTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_OperacieOdpisTableAdapter.Connection
                End If
                If ((Not (Me._t_OperacieOdpis_2017TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_OperacieOdpis_2017TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_OperacieOdpis_2017TableAdapter.Connection
                End If
                If ((Not (Me._t_PostupyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_PostupyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_PostupyTableAdapter.Connection
                End If
                If ((Not (Me._t_Postupy_2017TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Postupy_2017TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Postupy_2017TableAdapter.Connection
                End If
                If ((Not (Me._t_PracoviskaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_PracoviskaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_PracoviskaTableAdapter.Connection
                End If
                If ((Not (Me._t_Pracoviska_Plan_RocnyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Pracoviska_Plan_RocnyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Pracoviska_Plan_RocnyTableAdapter.Connection
                End If
                If ((Not (Me._t_PridHodnPlanTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_PridHodnPlanTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_PridHodnPlanTableAdapter.Connection
                End If
                If ((Not (Me._t_PrikazyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_PrikazyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_PrikazyTableAdapter.Connection
                End If
                If ((Not (Me._t_Prikazy_2017TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_Prikazy_2017TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_Prikazy_2017TableAdapter.Connection
                End If
                If ((Not (Me._t_SuboryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_SuboryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_SuboryTableAdapter.Connection
                End If
                If ((Not (Me._t_TPV2000_OdvOper_FullTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_TPV2000_OdvOper_FullTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_TPV2000_OdvOper_FullTableAdapter.Connection
                End If
                If ((Not (Me._t_TPV2000_VydMat_FullTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_TPV2000_VydMat_FullTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_TPV2000_VydMat_FullTableAdapter.Connection
                End If
                If ((Not (Me._t_UctDennikTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_UctDennikTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_UctDennikTableAdapter.Connection
                End If
                If ((Not (Me._t_UzivateliaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_UzivateliaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_UzivateliaTableAdapter.Connection
                End If
                If ((Not (Me._t_VykVyrMesPracTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_VykVyrMesPracTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_VykVyrMesPracTableAdapter.Connection
                End If
                If ((Not (Me._t_ZariadeniaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_ZariadeniaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_ZariadeniaTableAdapter.Connection
                End If
                If ((Not (Me._t_ZvarackyZaznamyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_ZvarackyZaznamyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_ZvarackyZaznamyTableAdapter.Connection
                End If
                If ((Not (Me._t_ZvarackyZaznamyPoDnochTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t_ZvarackyZaznamyPoDnochTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t_ZvarackyZaznamyPoDnochTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
    End Class
    
End Namespace
