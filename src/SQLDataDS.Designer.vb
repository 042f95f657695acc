Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SQLDataDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Private _table1_9_2022___31_12_2022 As [_1_9_2022___31_12_2022DataTable]
    
    Private _table_ZALSANIX_l_Architekti_l_Brno__ As __ZALSANIX_l_Architekti_l_Brno__DataTable
    
    Private _table_ZALSANIX_l_Architekti_l_Ostrava__ As __ZALSANIX_l_Architekti_l_Ostrava__DataTable
    
    Private _table_ZALSANIX_l_Architekti_l_Praha__ As __ZALSANIX_l_Architekti_l_Praha__DataTable
    
    Private _table_ZALSANIX_l_Architekti_l_Viedeň__ As __ZALSANIX_l_Architekti_l_Viedeň__DataTable
    
    Private tableImportArchitektov As ImportArchitektovDataTable
    
    Private tableMachineAlarmsTable As MachineAlarmsTableDataTable
    
    Private tableMachineAlarmsTable_052023 As MachineAlarmsTable_052023DataTable
    
    Private tableMachineState As MachineStateDataTable
    
    Private tableMachineState_052023 As MachineState_052023DataTable
    
    Private tablenemecky_hovoriace As nemecky_hovoriaceDataTable
    
    Private tableProgramRuntimesTable As ProgramRuntimesTableDataTable
    
    Private tableProgramRuntimesTable_052023 As ProgramRuntimesTable_052023DataTable
    
    Private tableT_CasAktualizacie As T_CasAktualizacieDataTable
    
    Private tableT_Cis_Agendy As T_Cis_AgendyDataTable
    
    Private tableT_Cis_CisRady As T_Cis_CisRadyDataTable
    
    Private tableT_Cis_CisRadyFa As T_Cis_CisRadyFaDataTable
    
    Private tableT_Cis_DruhObjD As T_Cis_DruhObjDDataTable
    
    Private tableT_Cis_DruhyPrist As T_Cis_DruhyPristDataTable
    
    Private tableT_Cis_Ini As T_Cis_IniDataTable
    
    Private tableT_Cis_KategorieZariadeni As T_Cis_KategorieZariadeniDataTable
    
    Private tableT_Cis_ModulTypSubor As T_Cis_ModulTypSuborDataTable
    
    Private tableT_Cis_Moduly As T_Cis_ModulyDataTable
    
    Private tableT_Cis_ObjD_ZakOdkial As T_Cis_ObjD_ZakOdkialDataTable
    
    Private tableT_Cis_PravFormy As T_Cis_PravFormyDataTable
    
    Private tableT_Cis_PripRet As T_Cis_PripRetDataTable
    
    Private tableT_Cis_Roky As T_Cis_RokyDataTable
    
    Private tableT_Cis_RokyMesiace As T_Cis_RokyMesiaceDataTable
    
    Private tableT_Cis_SpolDruhObjD As T_Cis_SpolDruhObjDDataTable
    
    Private tableT_Cis_Spolocnosti As T_Cis_SpolocnostiDataTable
    
    Private tableT_Cis_Staty As T_Cis_StatyDataTable
    
    Private tableT_Cis_StavyZariadenia As T_Cis_StavyZariadeniaDataTable
    
    Private tableT_Cis_Tituly As T_Cis_TitulyDataTable
    
    Private tableT_Cis_TypObj As T_Cis_TypObjDataTable
    
    Private tableT_Cis_TypSubor As T_Cis_TypSuborDataTable
    
    Private tableT_Cis_TypyFirmy As T_Cis_TypyFirmyDataTable
    
    Private tableT_Cis_TypyKont As T_Cis_TypyKontDataTable
    
    Private tableT_Cis_VznikFirmy As T_Cis_VznikFirmyDataTable
    
    Private tableT_Cis_ZdrojeFirmy As T_Cis_ZdrojeFirmyDataTable
    
    Private tableT_DatovaZostavaPlanUdrzby As T_DatovaZostavaPlanUdrzbyDataTable
    
    Private tableT_Fa As T_FaDataTable
    
    Private tableT_Firmy As T_FirmyDataTable
    
    Private tableT_Firmy_Kontakty As T_Firmy_KontaktyDataTable
    
    Private tableT_Firmy_Osoby As T_Firmy_OsobyDataTable
    
    Private tableT_Firmy_TypFirmy As T_Firmy_TypFirmyDataTable
    
    Private tableT_Kalk_Pracoviska As T_Kalk_PracoviskaDataTable
    
    Private tableT_KoefZavOdPriemVykonov As T_KoefZavOdPriemVykonovDataTable
    
    Private tableT_Obj As T_ObjDataTable
    
    Private tableT_Obj_Pohoda As T_Obj_PohodaDataTable
    
    Private tableT_Obj_PohodaZluc As T_Obj_PohodaZlucDataTable
    
    Private tableT_Operacie As T_OperacieDataTable
    
    Private tableT_Operacie_2017 As T_Operacie_2017DataTable
    
    Private tableT_OperacieOdpis As T_OperacieOdpisDataTable
    
    Private tableT_OperacieOdpis_2017 As T_OperacieOdpis_2017DataTable
    
    Private tableT_Postupy As T_PostupyDataTable
    
    Private tableT_Postupy_2017 As T_Postupy_2017DataTable
    
    Private tableT_Pracoviska As T_PracoviskaDataTable
    
    Private tableT_Pracoviska_Plan_Rocny As T_Pracoviska_Plan_RocnyDataTable
    
    Private tableT_PridHodnPlan As T_PridHodnPlanDataTable
    
    Private tableT_Prikazy As T_PrikazyDataTable
    
    Private tableT_Prikazy_2017 As T_Prikazy_2017DataTable
    
    Private tableT_Subory As T_SuboryDataTable
    
    Private tableT_TPV2000_OdvOper_Full As T_TPV2000_OdvOper_FullDataTable
    
    Private tableT_TPV2000_VydMat_Full As T_TPV2000_VydMat_FullDataTable
    
    Private tableT_UctDennik As T_UctDennikDataTable
    
    Private tableT_Uzivatelia As T_UzivateliaDataTable
    
    Private tableT_VykVyrMesPrac As T_VykVyrMesPracDataTable
    
    Private tableT_Zariadenia As T_ZariadeniaDataTable
    
    Private tableT_ZvarackyZaznamy As T_ZvarackyZaznamyDataTable
    
    Private tableT_ZvarackyZaznamyPoDnoch As T_ZvarackyZaznamyPoDnochDataTable
    
    Private tableTPV2000_OdvOper As TPV2000_OdvOperDataTable
    
    Private tableTPV2000_OdvOper_Full As TPV2000_OdvOper_FullDataTable
    
    Private tableTPV2000_StavzZak As TPV2000_StavzZakDataTable
    
    Private tableTPV2000_VydMat As TPV2000_VydMatDataTable
    
    Private tableTPV2000_VydMat_Full As TPV2000_VydMat_FullDataTable
    
    Private tableTPV2000_ZoznamOper As TPV2000_ZoznamOperDataTable
    
    Private tableTPV2000_ZoznamPracovisk As TPV2000_ZoznamPracoviskDataTable
    
    Private tableTPV2000_ZoznamPracovnikov As TPV2000_ZoznamPracovnikovDataTable
    
    Private tableTPV2000_ZoznamVP As TPV2000_ZoznamVPDataTable
    
    Private tableTPV2000_ZoznamZak As TPV2000_ZoznamZakDataTable
    
    Private tableV_160_Temp As V_160_TempDataTable
    
    Private tableV_Fa As V_FaDataTable
    
    Private tableV_Firmy As V_FirmyDataTable
    
    Private tableV_Firmy_Kontakty As V_Firmy_KontaktyDataTable
    
    Private tableV_Firmy_Osoby As V_Firmy_OsobyDataTable
    
    Private tableV_Moduly_TypySuborov As V_Moduly_TypySuborovDataTable
    
    Private tableV_Obj_Napln As V_Obj_NaplnDataTable
    
    Private tableV_Obj_PohodaZluc As V_Obj_PohodaZlucDataTable
    
    Private tableV_Obj_Prikazy As V_Obj_PrikazyDataTable
    
    Private tableV_ObjD_Vyhodnotenie As V_ObjD_VyhodnotenieDataTable
    
    Private tableV_Objednavky As V_ObjednavkyDataTable
    
    Private tableV_Operacie As V_OperacieDataTable
    
    Private tableV_OperacieOdpis As V_OperacieOdpisDataTable
    
    Private tableV_OperacieOdpis_PoPracPoMes As V_OperacieOdpis_PoPracPoMesDataTable
    
    Private tableV_OperacieOdpis_PoPracPoMes_Vykon As V_OperacieOdpis_PoPracPoMes_VykonDataTable
    
    Private tableV_PlanVykonMesPracStlpec As V_PlanVykonMesPracStlpecDataTable
    
    Private tableV_PlanVykonMesPracStlpec_Dopln As V_PlanVykonMesPracStlpec_DoplnDataTable
    
    Private tableV_Pohoda_Prijemky As V_Pohoda_PrijemkyDataTable
    
    Private tableV_Pracoviska As V_PracoviskaDataTable
    
    Private tableV_Pracoviska_Plan_Rocny As V_Pracoviska_Plan_RocnyDataTable
    
    Private tableV_PridHodnPlanSkut_Mes As V_PridHodnPlanSkut_MesDataTable
    
    Private tableV_PridHodnPlanSkut_Mes_Kumul As V_PridHodnPlanSkut_Mes_KumulDataTable
    
    Private tableV_Subory As V_SuboryDataTable
    
    Private tableV_UctDennik As V_UctDennikDataTable
    
    Private tableV_Uzivatelia As V_UzivateliaDataTable
    
    Private tableV_VykVyrMes As V_VykVyrMesDataTable
    
    Private tableV_VykVyrMes_Dopl As V_VykVyrMes_DoplDataTable
    
    Private tableV_VykVyrMes_Kumul As V_VykVyrMes_KumulDataTable
    
    Private tableV_VykVyrMes_Kumul_Dopl As V_VykVyrMes_Kumul_DoplDataTable
    
    Private tableV_VykVyrMesPrac_Insert As V_VykVyrMesPrac_InsertDataTable
    
    Private tableV_VykVyrMesPrac_Kumul As V_VykVyrMesPrac_KumulDataTable
    
    Private tableV_Zariadenia As V_ZariadeniaDataTable
    
    Private tableV_ZvarackyZaznamy As V_ZvarackyZaznamyDataTable
    
    Private tableV_ZvarackyZaznamy_Temp As V_ZvarackyZaznamy_TempDataTable
    
    Private tableV_ZvarackyZaznamy_Temp1 As V_ZvarackyZaznamy_Temp1DataTable
    
    Private tableV_ZvarackyZaznamyPoDnoch As V_ZvarackyZaznamyPoDnochDataTable
    
    Private relationFK_T_Cis_CisRadyFa_T_Cis_Zavody As Global.System.Data.DataRelation
    
    Private relationFK_T_Cis_CisRadyFa_T_Druh_Fa As Global.System.Data.DataRelation
    
    Private relationFK_T_Cis_DruhObjD_T_Cis_DruhObjD As Global.System.Data.DataRelation
    
    Private relationFK_T_Cis_DruhObjD_T_Cis_ObjD_ZakOdkial As Global.System.Data.DataRelation
    
    Private relationFK_T_Cis_DruhObjD_T_Cis_SpolDruhObjD As Global.System.Data.DataRelation
    
    Private relationFK_T_Cis_Ini_T_Uzivatelia As Global.System.Data.DataRelation
    
    Private relationFK_T_Cis_ModulTypSubor_T_Cis_Moduly As Global.System.Data.DataRelation
    
    Private relationFK_T_Cis_ModulTypSubor_T_Cis_TypSubor As Global.System.Data.DataRelation
    
    Private relationFK_T_Cis_RokyMesiace_T_Cis_Roky As Global.System.Data.DataRelation
    
    Private relationFK_T_Fa_T_Cis_Agendy As Global.System.Data.DataRelation
    
    Private relationFK_T_Fa_T_Cis_Zavody As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_T_Cis_PravFormy As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_T_Cis_Staty As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_T_Uzivatelia As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Kontakty_T_Cis_TypyKont As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Kontakty_T_Firmy As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Kontakty_T_Firmy_Osoby As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Kontakty_T_Uzivatelia As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Kontakty_T_Uzivatelia1 As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Osoby_T_Cis_Tituly As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Osoby_T_Cis_Tituly1 As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Osoby_T_Firmy As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Osoby_T_Uzivatelia As Global.System.Data.DataRelation
    
    Private relationFK_T_Firmy_Osoby_T_Uzivatelia1 As Global.System.Data.DataRelation
    
    Private relationFK_T_Adr_TypFirmy_T_Cis_TypyFirmy As Global.System.Data.DataRelation
    
    Private relationFK_T_Obj_T_Cis_DruhObjD As Global.System.Data.DataRelation
    
    Private relationFK_T_Pracoviska_T_Kalk_Pracoviska As Global.System.Data.DataRelation
    
    Private relationFK_T_Pracoviska_Plan_Rocny_T_Pracoviska As Global.System.Data.DataRelation
    
    Private relationFK_T_Pracoviska_Plan_T_Cis_Roky As Global.System.Data.DataRelation
    
    Private relationFK_T_PridanaHodnota_T_Cis_RokyMesiace As Global.System.Data.DataRelation
    
    Private relationFK_T_Subory_T_Cis_TypSubor As Global.System.Data.DataRelation
    
    Private relationFK_T_Subory_T_Firmy As Global.System.Data.DataRelation
    
    Private relationFK_T_Subory_T_Firmy_Kontakty As Global.System.Data.DataRelation
    
    Private relationFK_T_Subory_T_Moduly As Global.System.Data.DataRelation
    
    Private relationFK_T_Subory_T_Uzivatelia As Global.System.Data.DataRelation
    
    Private relationFK_T_UctDennik_T_Cis_Zavody As Global.System.Data.DataRelation
    
    Private relationFK_T_Uzivatelia_T_Cis_DruhyPrist As Global.System.Data.DataRelation
    
    Private relationFK_T_Uzivatelia_T_Cis_DruhyPrist1 As Global.System.Data.DataRelation
    
    Private relationFK_T_Uzivatelia_T_Cis_DruhyPrist2 As Global.System.Data.DataRelation
    
    Private relationFK_T_Uzivatelia_T_Cis_DruhyPrist3 As Global.System.Data.DataRelation
    
    Private relationFK_T_Zariadenia_T_Cis_KategorieZariadeni As Global.System.Data.DataRelation
    
    Private relationFK_T_Zariadenia_T_Cis_StavyZariadenia As Global.System.Data.DataRelation
    
    Private relationFK_T_Zariadenia_T_Firmy As Global.System.Data.DataRelation
    
    Private relationFK_T_Zariadenia_T_Uzivatelia As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
