Option Strict Off
Option Explicit On

Namespace SQLDataDSTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private __1_9_2022___31_12_2022TableAdapter As _1_9_2022___31_12_2022TableAdapter
        
        Private __ZALSANIX_l_Architekti_l_Brno__TableAdapter As _ZALSANIX_l_Architekti_l_Brno__TableAdapter
        
        Private __ZALSANIX_l_Architekti_l_Ostrava__TableAdapter As _ZALSANIX_l_Architekti_l_Ostrava__TableAdapter
        
        Private __ZALSANIX_l_Architekti_l_Praha__TableAdapter As _ZALSANIX_l_Architekti_l_Praha__TableAdapter
        
        Private __ZALSANIX_l_Architekti_l_Viedeň__TableAdapter As _ZALSANIX_l_Architekti_l_Viedeň__TableAdapter
        
        Private _importArchitektovTableAdapter As ImportArchitektovTableAdapter
        
        Private _machineAlarmsTableTableAdapter As MachineAlarmsTableTableAdapter
        
        Private _machineAlarmsTable_052023TableAdapter As MachineAlarmsTable_052023TableAdapter
        
        Private _machineStateTableAdapter As MachineStateTableAdapter
        
        Private _machineState_052023TableAdapter As MachineState_052023TableAdapter
        
        Private _nemecky_hovoriaceTableAdapter As nemecky_hovoriaceTableAdapter
        
        Private _programRuntimesTableTableAdapter As ProgramRuntimesTableTableAdapter
        
        Private _programRuntimesTable_052023TableAdapter As ProgramRuntimesTable_052023TableAdapter
        
        Private _t_CasAktualizacieTableAdapter As T_CasAktualizacieTableAdapter
        
        Private _t_Cis_AgendyTableAdapter As T_Cis_AgendyTableAdapter
        
        Private _t_Cis_CisRadyTableAdapter As T_Cis_CisRadyTableAdapter
        
        Private _t_Cis_CisRadyFaTableAdapter As T_Cis_CisRadyFaTableAdapter
        
        Private _t_Cis_DruhObjDTableAdapter As T_Cis_DruhObjDTableAdapter
        
        Private _t_Cis_DruhyPristTableAdapter As T_Cis_DruhyPristTableAdapter
        
        Private _t_Cis_IniTableAdapter As T_Cis_IniTableAdapter
        
        Private _t_Cis_KategorieZariadeniTableAdapter As T_Cis_KategorieZariadeniTableAdapter
        
        Private _t_Cis_ModulTypSuborTableAdapter As T_Cis_ModulTypSuborTableAdapter
        
        Private _t_Cis_ModulyTableAdapter As T_Cis_ModulyTableAdapter
        
        Private _t_Cis_ObjD_ZakOdkialTableAdapter As T_Cis_ObjD_ZakOdkialTableAdapter
        
        Private _t_Cis_PravFormyTableAdapter As T_Cis_PravFormyTableAdapter
        
        Private _t_Cis_PripRetTableAdapter As T_Cis_PripRetTableAdapter
        
        Private _t_Cis_RokyTableAdapter As T_Cis_RokyTableAdapter
        
        Private _t_Cis_RokyMesiaceTableAdapter As T_Cis_RokyMesiaceTableAdapter
        
        Private _t_Cis_SpolDruhObjDTableAdapter As T_Cis_SpolDruhObjDTableAdapter
        
        Private _t_Cis_SpolocnostiTableAdapter As T_Cis_SpolocnostiTableAdapter
        
        Private _t_Cis_StatyTableAdapter As T_Cis_StatyTableAdapter
        
        Private _t_Cis_StavyZariadeniaTableAdapter As T_Cis_StavyZariadeniaTableAdapter
        
        Private _t_Cis_TitulyTableAdapter As T_Cis_TitulyTableAdapter
        
        Private _t_Cis_TypObjTableAdapter As T_Cis_TypObjTableAdapter
        
        Private _t_Cis_TypSuborTableAdapter As T_Cis_TypSuborTableAdapter
        
        Private _t_Cis_TypyFirmyTableAdapter As T_Cis_TypyFirmyTableAdapter
        
        Private _t_Cis_TypyKontTableAdapter As T_Cis_TypyKontTableAdapter
        
        Private _t_Cis_VznikFirmyTableAdapter As T_Cis_VznikFirmyTableAdapter
        
        Private _t_Cis_ZdrojeFirmyTableAdapter As T_Cis_ZdrojeFirmyTableAdapter
        
        Private _t_DatovaZostavaPlanUdrzbyTableAdapter As T_DatovaZostavaPlanUdrzbyTableAdapter
        
        Private _t_FaTableAdapter As T_FaTableAdapter
        
        Private _t_FirmyTableAdapter As T_FirmyTableAdapter
        
        Private _t_Firmy_KontaktyTableAdapter As T_Firmy_KontaktyTableAdapter
        
        Private _t_Firmy_OsobyTableAdapter As T_Firmy_OsobyTableAdapter
        
        Private _t_Firmy_TypFirmyTableAdapter As T_Firmy_TypFirmyTableAdapter
        
        Private _t_Kalk_PracoviskaTableAdapter As T_Kalk_PracoviskaTableAdapter
        
        Private _t_KoefZavOdPriemVykonovTableAdapter As T_KoefZavOdPriemVykonovTableAdapter
        
        Private _t_ObjTableAdapter As T_ObjTableAdapter
        
        Private _t_Obj_PohodaTableAdapter As T_Obj_PohodaTableAdapter
        
        Private _t_Obj_PohodaZlucTableAdapter As T_Obj_PohodaZlucTableAdapter
        
        Private _t_OperacieTableAdapter As T_OperacieTableAdapter
        
        Private _t_Operacie_2017TableAdapter As T_Operacie_2017TableAdapter
        
        Private _t_OperacieOdpisTableAdapter As T_OperacieOdpisTableAdapter
        
        Private _t_OperacieOdpis_2017TableAdapter As T_OperacieOdpis_2017TableAdapter
        
        Private _t_PostupyTableAdapter As T_PostupyTableAdapter
        
        Private _t_Postupy_2017TableAdapter As T_Postupy_2017TableAdapter
        
        Private _t_PracoviskaTableAdapter As T_PracoviskaTableAdapter
        
        Private _t_Pracoviska_Plan_RocnyTableAdapter As T_Pracoviska_Plan_RocnyTableAdapter
        
        Private _t_PridHodnPlanTableAdapter As T_PridHodnPlanTableAdapter
        
        Private _t_PrikazyTableAdapter As T_PrikazyTableAdapter
        
        Private _t_Prikazy_2017TableAdapter As T_Prikazy_2017TableAdapter
        
        Private _t_SuboryTableAdapter As T_SuboryTableAdapter
        
        Private _t_TPV2000_OdvOper_FullTableAdapter As T_TPV2000_OdvOper_FullTableAdapter
        
        Private _t_TPV2000_VydMat_FullTableAdapter As T_TPV2000_VydMat_FullTableAdapter
        
        Private _t_UctDennikTableAdapter As T_UctDennikTableAdapter
        
        Private _t_UzivateliaTableAdapter As T_UzivateliaTableAdapter
        
        Private _t_VykVyrMesPracTableAdapter As T_VykVyrMesPracTableAdapter
        
        Private _t_ZariadeniaTableAdapter As T_ZariadeniaTableAdapter
        
        Private _t_ZvarackyZaznamyTableAdapter As T_ZvarackyZaznamyTableAdapter
        
        Private _t_ZvarackyZaznamyPoDnochTableAdapter As T_ZvarackyZaznamyPoDnochTableAdapter
        
        '''<summary>
        '''Returns the number of TableAdapters used that can be updated.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.BrowsableAttribute(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me.__1_9_2022___31_12_2022TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._importArchitektovTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._machineAlarmsTableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._machineAlarmsTable_052023TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._machineStateTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._machineState_052023TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nemecky_hovoriaceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._programRuntimesTableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._programRuntimesTable_052023TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_CasAktualizacieTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_AgendyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_CisRadyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_CisRadyFaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_DruhObjDTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_DruhyPristTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_IniTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_KategorieZariadeniTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_ModulTypSuborTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_ModulyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_ObjD_ZakOdkialTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_PravFormyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_PripRetTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_RokyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_RokyMesiaceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_SpolDruhObjDTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_SpolocnostiTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_StatyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_StavyZariadeniaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_TitulyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_TypObjTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_TypSuborTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_TypyFirmyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_TypyKontTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_VznikFirmyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Cis_ZdrojeFirmyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_DatovaZostavaPlanUdrzbyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_FaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_FirmyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Firmy_KontaktyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Firmy_OsobyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Firmy_TypFirmyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Kalk_PracoviskaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_KoefZavOdPriemVykonovTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_ObjTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Obj_PohodaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Obj_PohodaZlucTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_OperacieTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Operacie_2017TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_OperacieOdpisTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_OperacieOdpis_2017TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_PostupyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Postupy_2017TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_PracoviskaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Pracoviska_Plan_RocnyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_PridHodnPlanTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_PrikazyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_Prikazy_2017TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_SuboryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_TPV2000_OdvOper_FullTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_TPV2000_VydMat_FullTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_UctDennikTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_UzivateliaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_VykVyrMesPracTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_ZariadeniaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_ZvarackyZaznamyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._t_ZvarackyZaznamyPoDnochTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
