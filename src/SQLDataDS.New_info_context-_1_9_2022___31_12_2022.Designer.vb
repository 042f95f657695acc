Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("1.9.2022 - 31.12.2022")) Is Nothing) Then
                MyBase.Tables.Add(New _1_9_2022___31_12_2022DataTable(ds.Tables("1.9.2022 - 31.12.2022")))
            End If
            If (Not (ds.Tables("'ZALSANIX l Architekti l Brno$'")) Is Nothing) Then
                MyBase.Tables.Add(New __ZALSANIX_l_Architekti_l_Brno__DataTable(ds.Tables("'ZALSANIX l Architekti l Brno$'")))
            End If
            If (Not (ds.Tables("'ZALSANIX l Architekti l Ostrava$'")) Is Nothing) Then
                MyBase.Tables.Add(New __ZALSANIX_l_Architekti_l_Ostrava__DataTable(ds.Tables("'ZALSANIX l Architekti l Ostrava$'")))
            End If
            If (Not (ds.Tables("'ZALSANIX l Architekti l Praha$'")) Is Nothing) Then
                MyBase.Tables.Add(New __ZALSANIX_l_Architekti_l_Praha__DataTable(ds.Tables("'ZALSANIX l Architekti l Praha$'")))
            End If
            If (Not (ds.Tables("'ZALSANIX l Architekti l Viedeň$'")) Is Nothing) Then
                MyBase.Tables.Add(New __ZALSANIX_l_Architekti_l_Viedeň__DataTable(ds.Tables("'ZALSANIX l Architekti l Viedeň$'")))
            End If
            If (Not (ds.Tables("ImportArchitektov")) Is Nothing) Then
                MyBase.Tables.Add(New ImportArchitektovDataTable(ds.Tables("ImportArchitektov")))
            End If
            If (Not (ds.Tables("MachineAlarmsTable")) Is Nothing) Then
                MyBase.Tables.Add(New MachineAlarmsTableDataTable(ds.Tables("MachineAlarmsTable")))
            End If
            If (Not (ds.Tables("MachineAlarmsTable 052023")) Is Nothing) Then
                MyBase.Tables.Add(New MachineAlarmsTable_052023DataTable(ds.Tables("MachineAlarmsTable 052023")))
            End If
            If (Not (ds.Tables("MachineState")) Is Nothing) Then
                MyBase.Tables.Add(New MachineStateDataTable(ds.Tables("MachineState")))
            End If
            If (Not (ds.Tables("MachineState 052023")) Is Nothing) Then
                MyBase.Tables.Add(New MachineState_052023DataTable(ds.Tables("MachineState 052023")))
            End If
            If (Not (ds.Tables("nemecky hovoriace")) Is Nothing) Then
                MyBase.Tables.Add(New nemecky_hovoriaceDataTable(ds.Tables("nemecky hovoriace")))
            End If
            If (Not (ds.Tables("ProgramRuntimesTable")) Is Nothing) Then
                MyBase.Tables.Add(New ProgramRuntimesTableDataTable(ds.Tables("ProgramRuntimesTable")))
            End If
            If (Not (ds.Tables("ProgramRuntimesTable 052023")) Is Nothing) Then
                MyBase.Tables.Add(New ProgramRuntimesTable_052023DataTable(ds.Tables("ProgramRuntimesTable 052023")))
            End If
            If (Not (ds.Tables("T_CasAktualizacie")) Is Nothing) Then
                MyBase.Tables.Add(New T_CasAktualizacieDataTable(ds.Tables("T_CasAktualizacie")))
            End If
            If (Not (ds.Tables("T_Cis_Agendy")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_AgendyDataTable(ds.Tables("T_Cis_Agendy")))
            End If
            If (Not (ds.Tables("T_Cis_CisRady")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_CisRadyDataTable(ds.Tables("T_Cis_CisRady")))
            End If
            If (Not (ds.Tables("T_Cis_CisRadyFa")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_CisRadyFaDataTable(ds.Tables("T_Cis_CisRadyFa")))
            End If
            If (Not (ds.Tables("T_Cis_DruhObjD")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_DruhObjDDataTable(ds.Tables("T_Cis_DruhObjD")))
            End If
            If (Not (ds.Tables("T_Cis_DruhyPrist")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_DruhyPristDataTable(ds.Tables("T_Cis_DruhyPrist")))
            End If
            If (Not (ds.Tables("T_Cis_Ini")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_IniDataTable(ds.Tables("T_Cis_Ini")))
            End If
            If (Not (ds.Tables("T_Cis_KategorieZariadeni")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_KategorieZariadeniDataTable(ds.Tables("T_Cis_KategorieZariadeni")))
            End If
            If (Not (ds.Tables("T_Cis_ModulTypSubor")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_ModulTypSuborDataTable(ds.Tables("T_Cis_ModulTypSubor")))
            End If
            If (Not (ds.Tables("T_Cis_Moduly")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_ModulyDataTable(ds.Tables("T_Cis_Moduly")))
            End If
            If (Not (ds.Tables("T_Cis_ObjD_ZakOdkial")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_ObjD_ZakOdkialDataTable(ds.Tables("T_Cis_ObjD_ZakOdkial")))
            End If
            If (Not (ds.Tables("T_Cis_PravFormy")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_PravFormyDataTable(ds.Tables("T_Cis_PravFormy")))
            End If
            If (Not (ds.Tables("T_Cis_PripRet")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_PripRetDataTable(ds.Tables("T_Cis_PripRet")))
            End If
            If (Not (ds.Tables("T_Cis_Roky")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_RokyDataTable(ds.Tables("T_Cis_Roky")))
            End If
            If (Not (ds.Tables("T_Cis_RokyMesiace")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_RokyMesiaceDataTable(ds.Tables("T_Cis_RokyMesiace")))
            End If
            If (Not (ds.Tables("T_Cis_SpolDruhObjD")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_SpolDruhObjDDataTable(ds.Tables("T_Cis_SpolDruhObjD")))
            End If
            If (Not (ds.Tables("T_Cis_Spolocnosti")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_SpolocnostiDataTable(ds.Tables("T_Cis_Spolocnosti")))
            End If
            If (Not (ds.Tables("T_Cis_Staty")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_StatyDataTable(ds.Tables("T_Cis_Staty")))
            End If
            If (Not (ds.Tables("T_Cis_StavyZariadenia")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_StavyZariadeniaDataTable(ds.Tables("T_Cis_StavyZariadenia")))
            End If
            If (Not (ds.Tables("T_Cis_Tituly")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_TitulyDataTable(ds.Tables("T_Cis_Tituly")))
            End If
            If (Not (ds.Tables("T_Cis_TypObj")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_TypObjDataTable(ds.Tables("T_Cis_TypObj")))
            End If
            If (Not (ds.Tables("T_Cis_TypSubor")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_TypSuborDataTable(ds.Tables("T_Cis_TypSubor")))
            End If
            If (Not (ds.Tables("T_Cis_TypyFirmy")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_TypyFirmyDataTable(ds.Tables("T_Cis_TypyFirmy")))
            End If
            If (Not (ds.Tables("T_Cis_TypyKont")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_TypyKontDataTable(ds.Tables("T_Cis_TypyKont")))
            End If
            If (Not (ds.Tables("T_Cis_VznikFirmy")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_VznikFirmyDataTable(ds.Tables("T_Cis_VznikFirmy")))
            End If
            If (Not (ds.Tables("T_Cis_ZdrojeFirmy")) Is Nothing) Then
                MyBase.Tables.Add(New T_Cis_ZdrojeFirmyDataTable(ds.Tables("T_Cis_ZdrojeFirmy")))
            End If
            If (Not (ds.Tables("T_DatovaZostavaPlanUdrzby")) Is Nothing) Then
                MyBase.Tables.Add(New T_DatovaZostavaPlanUdrzbyDataTable(ds.Tables("T_DatovaZostavaPlanUdrzby")))
            End If
            If (Not (ds.Tables("T_Fa")) Is Nothing) Then
                MyBase.Tables.Add(New T_FaDataTable(ds.Tables("T_Fa")))
            End If
            If (Not (ds.Tables("T_Firmy")) Is Nothing) Then
                MyBase.Tables.Add(New T_FirmyDataTable(ds.Tables("T_Firmy")))
            End If
            If (Not (ds.Tables("T_Firmy_Kontakty")) Is Nothing) Then
                MyBase.Tables.Add(New T_Firmy_KontaktyDataTable(ds.Tables("T_Firmy_Kontakty")))
            End If
            If (Not (ds.Tables("T_Firmy_Osoby")) Is Nothing) Then
                MyBase.Tables.Add(New T_Firmy_OsobyDataTable(ds.Tables("T_Firmy_Osoby")))
            End If
            If (Not (ds.Tables("T_Firmy_TypFirmy")) Is Nothing) Then
                MyBase.Tables.Add(New T_Firmy_TypFirmyDataTable(ds.Tables("T_Firmy_TypFirmy")))
            End If
            If (Not (ds.Tables("T_Kalk_Pracoviska")) Is Nothing) Then
                MyBase.Tables.Add(New T_Kalk_PracoviskaDataTable(ds.Tables("T_Kalk_Pracoviska")))
            End If
            If (Not (ds.Tables("T_KoefZavOdPriemVykonov")) Is Nothing) Then
                MyBase.Tables.Add(New T_KoefZavOdPriemVykonovDataTable(ds.Tables("T_KoefZavOdPriemVykonov")))
            End If
            If (Not (ds.Tables("T_Obj")) Is Nothing) Then
                MyBase.Tables.Add(New T_ObjDataTable(ds.Tables("T_Obj")))
            End If
            If (Not (ds.Tables("T_Obj_Pohoda")) Is Nothing) Then
                MyBase.Tables.Add(New T_Obj_PohodaDataTable(ds.Tables("T_Obj_Pohoda")))
            End If
            If (Not (ds.Tables("T_Obj_PohodaZluc")) Is Nothing) Then
                MyBase.Tables.Add(New T_Obj_PohodaZlucDataTable(ds.Tables("T_Obj_PohodaZluc")))
            End If
            If (Not (ds.Tables("T_Operacie")) Is Nothing) Then
                MyBase.Tables.Add(New T_OperacieDataTable(ds.Tables("T_Operacie")))
            End If
            If (Not (ds.Tables("T_Operacie_2017")) Is Nothing) Then
                MyBase.Tables.Add(New T_Operacie_2017DataTable(ds.Tables("T_Operacie_2017")))
            End If
            If (Not (ds.Tables("T_OperacieOdpis")) Is Nothing) Then
                MyBase.Tables.Add(New T_OperacieOdpisDataTable(ds.Tables("T_OperacieOdpis")))
            End If
            If (Not (ds.Tables("T_OperacieOdpis_2017")) Is Nothing) Then
                MyBase.Tables.Add(New T_OperacieOdpis_2017DataTable(ds.Tables("T_OperacieOdpis_2017")))
            End If
            If (Not (ds.Tables("T_Postupy")) Is Nothing) Then
                MyBase.Tables.Add(New T_PostupyDataTable(ds.Tables("T_Postupy")))
            End If
            If (Not (ds.Tables("T_Postupy_2017")) Is Nothing) Then
                MyBase.Tables.Add(New T_Postupy_2017DataTable(ds.Tables("T_Postupy_2017")))
            End If
            If (Not (ds.Tables("T_Pracoviska")) Is Nothing) Then
                MyBase.Tables.Add(New T_PracoviskaDataTable(ds.Tables("T_Pracoviska")))
            End If
            If (Not (ds.Tables("T_Pracoviska_Plan_Rocny")) Is Nothing) Then
                MyBase.Tables.Add(New T_Pracoviska_Plan_RocnyDataTable(ds.Tables("T_Pracoviska_Plan_Rocny")))
            End If
            If (Not (ds.Tables("T_PridHodnPlan")) Is Nothing) Then
                MyBase.Tables.Add(New T_PridHodnPlanDataTable(ds.Tables("T_PridHodnPlan")))
            End If
            If (Not (ds.Tables("T_Prikazy")) Is Nothing) Then
                MyBase.Tables.Add(New T_PrikazyDataTable(ds.Tables("T_Prikazy")))
            End If
            If (Not (ds.Tables("T_Prikazy_2017")) Is Nothing) Then
                MyBase.Tables.Add(New T_Prikazy_2017DataTable(ds.Tables("T_Prikazy_2017")))
            End If
            If (Not (ds.Tables("T_Subory")) Is Nothing) Then
                MyBase.Tables.Add(New T_SuboryDataTable(ds.Tables("T_Subory")))
            End If
            If (Not (ds.Tables("T_TPV2000_OdvOper_Full")) Is Nothing) Then
                MyBase.Tables.Add(New T_TPV2000_OdvOper_FullDataTable(ds.Tables("T_TPV2000_OdvOper_Full")))
            End If
            If (Not (ds.Tables("T_TPV2000_VydMat_Full")) Is Nothing) Then
                MyBase.Tables.Add(New T_TPV2000_VydMat_FullDataTable(ds.Tables("T_TPV2000_VydMat_Full")))
            End If
            If (Not (ds.Tables("T_UctDennik")) Is Nothing) Then
                MyBase.Tables.Add(New T_UctDennikDataTable(ds.Tables("T_UctDennik")))
            End If
            If (Not (ds.Tables("T_Uzivatelia")) Is Nothing) Then
                MyBase.Tables.Add(New T_UzivateliaDataTable(ds.Tables("T_Uzivatelia")))
            End If
            If (Not (ds.Tables("T_VykVyrMesPrac")) Is Nothing) Then
                MyBase.Tables.Add(New T_VykVyrMesPracDataTable(ds.Tables("T_VykVyrMesPrac")))
            End If
            If (Not (ds.Tables("T_Zariadenia")) Is Nothing) Then
                MyBase.Tables.Add(New T_ZariadeniaDataTable(ds.Tables("T_Zariadenia")))
            End If
            If (Not (ds.Tables("T_ZvarackyZaznamy")) Is Nothing) Then
                MyBase.Tables.Add(New T_ZvarackyZaznamyDataTable(ds.Tables("T_ZvarackyZaznamy")))
            End If
            If (Not (ds.Tables("T_ZvarackyZaznamyPoDnoch")) Is Nothing) Then
                MyBase.Tables.Add(New T_ZvarackyZaznamyPoDnochDataTable(ds.Tables("T_ZvarackyZaznamyPoDnoch")))
            End If
            If (Not (ds.Tables("TPV2000_OdvOper")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_OdvOperDataTable(ds.Tables("TPV2000_OdvOper")))
            End If
            If (Not (ds.Tables("TPV2000_OdvOper_Full")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_OdvOper_FullDataTable(ds.Tables("TPV2000_OdvOper_Full")))
            End If
            If (Not (ds.Tables("TPV2000_StavzZak")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_StavzZakDataTable(ds.Tables("TPV2000_StavzZak")))
            End If
            If (Not (ds.Tables("TPV2000_VydMat")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_VydMatDataTable(ds.Tables("TPV2000_VydMat")))
            End If
            If (Not (ds.Tables("TPV2000_VydMat_Full")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_VydMat_FullDataTable(ds.Tables("TPV2000_VydMat_Full")))
            End If
            If (Not (ds.Tables("TPV2000_ZoznamOper")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_ZoznamOperDataTable(ds.Tables("TPV2000_ZoznamOper")))
            End If
            If (Not (ds.Tables("TPV2000_ZoznamPracovisk")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_ZoznamPracoviskDataTable(ds.Tables("TPV2000_ZoznamPracovisk")))
            End If
            If (Not (ds.Tables("TPV2000_ZoznamPracovnikov")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_ZoznamPracovnikovDataTable(ds.Tables("TPV2000_ZoznamPracovnikov")))
            End If
            If (Not (ds.Tables("TPV2000_ZoznamVP")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_ZoznamVPDataTable(ds.Tables("TPV2000_ZoznamVP")))
            End If
            If (Not (ds.Tables("TPV2000_ZoznamZak")) Is Nothing) Then
                MyBase.Tables.Add(New TPV2000_ZoznamZakDataTable(ds.Tables("TPV2000_ZoznamZak")))
            End If
            If (Not (ds.Tables("V_160_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New V_160_TempDataTable(ds.Tables("V_160_Temp")))
            End If
            If (Not (ds.Tables("V_Fa")) Is Nothing) Then
                MyBase.Tables.Add(New V_FaDataTable(ds.Tables("V_Fa")))
            End If
            If (Not (ds.Tables("V_Firmy")) Is Nothing) Then
                MyBase.Tables.Add(New V_FirmyDataTable(ds.Tables("V_Firmy")))
            End If
            If (Not (ds.Tables("V_Firmy_Kontakty")) Is Nothing) Then
                MyBase.Tables.Add(New V_Firmy_KontaktyDataTable(ds.Tables("V_Firmy_Kontakty")))
            End If
            If (Not (ds.Tables("V_Firmy_Osoby")) Is Nothing) Then
                MyBase.Tables.Add(New V_Firmy_OsobyDataTable(ds.Tables("V_Firmy_Osoby")))
            End If
            If (Not (ds.Tables("V_Moduly_TypySuborov")) Is Nothing) Then
                MyBase.Tables.Add(New V_Moduly_TypySuborovDataTable(ds.Tables("V_Moduly_TypySuborov")))
            End If
            If (Not (ds.Tables("V_Obj_Napln")) Is Nothing) Then
                MyBase.Tables.Add(New V_Obj_NaplnDataTable(ds.Tables("V_Obj_Napln")))
            End If
            If (Not (ds.Tables("V_Obj_PohodaZluc")) Is Nothing) Then
                MyBase.Tables.Add(New V_Obj_PohodaZlucDataTable(ds.Tables("V_Obj_PohodaZluc")))
            End If
            If (Not (ds.Tables("V_Obj_Prikazy")) Is Nothing) Then
                MyBase.Tables.Add(New V_Obj_PrikazyDataTable(ds.Tables("V_Obj_Prikazy")))
            End If
            If (Not (ds.Tables("V_ObjD_Vyhodnotenie")) Is Nothing) Then
                MyBase.Tables.Add(New V_ObjD_VyhodnotenieDataTable(ds.Tables("V_ObjD_Vyhodnotenie")))
            End If
            If (Not (ds.Tables("V_Objednavky")) Is Nothing) Then
                MyBase.Tables.Add(New V_ObjednavkyDataTable(ds.Tables("V_Objednavky")))
            End If
            If (Not (ds.Tables("V_Operacie")) Is Nothing) Then
                MyBase.Tables.Add(New V_OperacieDataTable(ds.Tables("V_Operacie")))
            End If
            If (Not (ds.Tables("V_OperacieOdpis")) Is Nothing) Then
                MyBase.Tables.Add(New V_OperacieOdpisDataTable(ds.Tables("V_OperacieOdpis")))
            End If
            If (Not (ds.Tables("V_OperacieOdpis_PoPracPoMes")) Is Nothing) Then
                MyBase.Tables.Add(New V_OperacieOdpis_PoPracPoMesDataTable(ds.Tables("V_OperacieOdpis_PoPracPoMes")))
            End If
            If (Not (ds.Tables("V_OperacieOdpis_PoPracPoMes_Vykon")) Is Nothing) Then
                MyBase.Tables.Add(New V_OperacieOdpis_PoPracPoMes_VykonDataTable(ds.Tables("V_OperacieOdpis_PoPracPoMes_Vykon")))
            End If
            If (Not (ds.Tables("V_PlanVykonMesPracStlpec")) Is Nothing) Then
                MyBase.Tables.Add(New V_PlanVykonMesPracStlpecDataTable(ds.Tables("V_PlanVykonMesPracStlpec")))
            End If
            If (Not (ds.Tables("V_PlanVykonMesPracStlpec_Dopln")) Is Nothing) Then
                MyBase.Tables.Add(New V_PlanVykonMesPracStlpec_DoplnDataTable(ds.Tables("V_PlanVykonMesPracStlpec_Dopln")))
            End If
            If (Not (ds.Tables("V_Pohoda_Prijemky")) Is Nothing) Then
                MyBase.Tables.Add(New V_Pohoda_PrijemkyDataTable(ds.Tables("V_Pohoda_Prijemky")))
            End If
            If (Not (ds.Tables("V_Pracoviska")) Is Nothing) Then
                MyBase.Tables.Add(New V_PracoviskaDataTable(ds.Tables("V_Pracoviska")))
            End If
            If (Not (ds.Tables("V_Pracoviska_Plan_Rocny")) Is Nothing) Then
                MyBase.Tables.Add(New V_Pracoviska_Plan_RocnyDataTable(ds.Tables("V_Pracoviska_Plan_Rocny")))
            End If
            If (Not (ds.Tables("V_PridHodnPlanSkut_Mes")) Is Nothing) Then
                MyBase.Tables.Add(New V_PridHodnPlanSkut_MesDataTable(ds.Tables("V_PridHodnPlanSkut_Mes")))
            End If
            If (Not (ds.Tables("V_PridHodnPlanSkut_Mes_Kumul")) Is Nothing) Then
                MyBase.Tables.Add(New V_PridHodnPlanSkut_Mes_KumulDataTable(ds.Tables("V_PridHodnPlanSkut_Mes_Kumul")))
            End If
            If (Not (ds.Tables("V_Subory")) Is Nothing) Then
                MyBase.Tables.Add(New V_SuboryDataTable(ds.Tables("V_Subory")))
            End If
            If (Not (ds.Tables("V_UctDennik")) Is Nothing) Then
                MyBase.Tables.Add(New V_UctDennikDataTable(ds.Tables("V_UctDennik")))
            End If
            If (Not (ds.Tables("V_Uzivatelia")) Is Nothing) Then
                MyBase.Tables.Add(New V_UzivateliaDataTable(ds.Tables("V_Uzivatelia")))
            End If
            If (Not (ds.Tables("V_VykVyrMes")) Is Nothing) Then
                MyBase.Tables.Add(New V_VykVyrMesDataTable(ds.Tables("V_VykVyrMes")))
            End If
            If (Not (ds.Tables("V_VykVyrMes_Dopl")) Is Nothing) Then
                MyBase.Tables.Add(New V_VykVyrMes_DoplDataTable(ds.Tables("V_VykVyrMes_Dopl")))
            End If
            If (Not (ds.Tables("V_VykVyrMes_Kumul")) Is Nothing) Then
                MyBase.Tables.Add(New V_VykVyrMes_KumulDataTable(ds.Tables("V_VykVyrMes_Kumul")))
            End If
            If (Not (ds.Tables("V_VykVyrMes_Kumul_Dopl")) Is Nothing) Then
                MyBase.Tables.Add(New V_VykVyrMes_Kumul_DoplDataTable(ds.Tables("V_VykVyrMes_Kumul_Dopl")))
            End If
            If (Not (ds.Tables("V_VykVyrMesPrac_Insert")) Is Nothing) Then
                MyBase.Tables.Add(New V_VykVyrMesPrac_InsertDataTable(ds.Tables("V_VykVyrMesPrac_Insert")))
            End If
            If (Not (ds.Tables("V_VykVyrMesPrac_Kumul")) Is Nothing) Then
                MyBase.Tables.Add(New V_VykVyrMesPrac_KumulDataTable(ds.Tables("V_VykVyrMesPrac_Kumul")))
            End If
            If (Not (ds.Tables("V_Zariadenia")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZariadeniaDataTable(ds.Tables("V_Zariadenia")))
            End If
            If (Not (ds.Tables("V_ZvarackyZaznamy")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZvarackyZaznamyDataTable(ds.Tables("V_ZvarackyZaznamy")))
            End If
            If (Not (ds.Tables("V_ZvarackyZaznamy_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZvarackyZaznamy_TempDataTable(ds.Tables("V_ZvarackyZaznamy_Temp")))
            End If
            If (Not (ds.Tables("V_ZvarackyZaznamy_Temp1")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZvarackyZaznamy_Temp1DataTable(ds.Tables("V_ZvarackyZaznamy_Temp1")))
            End If
            If (Not (ds.Tables("V_ZvarackyZaznamyPoDnoch")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZvarackyZaznamyPoDnochDataTable(ds.Tables("V_ZvarackyZaznamyPoDnoch")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _1_9_2022___31_12_2022() As _1_9_2022___31_12_2022DataTable
        Get
            Return Me._table1_9_2022___31_12_2022
        End Get
    End Property
End Class
