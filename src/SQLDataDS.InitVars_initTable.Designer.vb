Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me._table1_9_2022___31_12_2022 = CType(MyBase.Tables("1.9.2022 - 31.12.2022"),_1_9_2022___31_12_2022DataTable)
        If (initTable = true) Then
            If (Not (Me._table1_9_2022___31_12_2022) Is Nothing) Then
                Me._table1_9_2022___31_12_2022.InitVars
            End If
        End If
        Me._table_ZALSANIX_l_Architekti_l_Brno__ = CType(MyBase.Tables("'ZALSANIX l Architekti l Brno$'"),__ZALSANIX_l_Architekti_l_Brno__DataTable)
        If (initTable = true) Then
            If (Not (Me._table_ZALSANIX_l_Architekti_l_Brno__) Is Nothing) Then
                Me._table_ZALSANIX_l_Architekti_l_Brno__.InitVars
            End If
        End If
        Me._table_ZALSANIX_l_Architekti_l_Ostrava__ = CType(MyBase.Tables("'ZALSANIX l Architekti l Ostrava$'"),__ZALSANIX_l_Architekti_l_Ostrava__DataTable)
        If (initTable = true) Then
            If (Not (Me._table_ZALSANIX_l_Architekti_l_Ostrava__) Is Nothing) Then
                Me._table_ZALSANIX_l_Architekti_l_Ostrava__.InitVars
            End If
        End If
        Me._table_ZALSANIX_l_Architekti_l_Praha__ = CType(MyBase.Tables("'ZALSANIX l Architekti l Praha$'"),__ZALSANIX_l_Architekti_l_Praha__DataTable)
        If (initTable = true) Then
            If (Not (Me._table_ZALSANIX_l_Architekti_l_Praha__) Is Nothing) Then
                Me._table_ZALSANIX_l_Architekti_l_Praha__.InitVars
            End If
        End If
        Me._table_ZALSANIX_l_Architekti_l_Viedeň__ = CType(MyBase.Tables("'ZALSANIX l Architekti l Viedeň$'"),__ZALSANIX_l_Architekti_l_Viedeň__DataTable)
        If (initTable = true) Then
            If (Not (Me._table_ZALSANIX_l_Architekti_l_Viedeň__) Is Nothing) Then
                Me._table_ZALSANIX_l_Architekti_l_Viedeň__.InitVars
            End If
        End If
        Me.tableImportArchitektov = CType(MyBase.Tables("ImportArchitektov"),ImportArchitektovDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportArchitektov) Is Nothing) Then
                Me.tableImportArchitektov.InitVars
            End If
        End If
        Me.tableMachineAlarmsTable = CType(MyBase.Tables("MachineAlarmsTable"),MachineAlarmsTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMachineAlarmsTable) Is Nothing) Then
                Me.tableMachineAlarmsTable.InitVars
            End If
        End If
        Me.tableMachineAlarmsTable_052023 = CType(MyBase.Tables("MachineAlarmsTable 052023"),MachineAlarmsTable_052023DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMachineAlarmsTable_052023) Is Nothing) Then
                Me.tableMachineAlarmsTable_052023.InitVars
            End If
        End If
        Me.tableMachineState = CType(MyBase.Tables("MachineState"),MachineStateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMachineState) Is Nothing) Then
                Me.tableMachineState.InitVars
            End If
        End If
        Me.tableMachineState_052023 = CType(MyBase.Tables("MachineState 052023"),MachineState_052023DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMachineState_052023) Is Nothing) Then
                Me.tableMachineState_052023.InitVars
            End If
        End If
        Me.tablenemecky_hovoriace = CType(MyBase.Tables("nemecky hovoriace"),nemecky_hovoriaceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenemecky_hovoriace) Is Nothing) Then
                Me.tablenemecky_hovoriace.InitVars
            End If
        End If
        Me.tableProgramRuntimesTable = CType(MyBase.Tables("ProgramRuntimesTable"),ProgramRuntimesTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProgramRuntimesTable) Is Nothing) Then
                Me.tableProgramRuntimesTable.InitVars
            End If
        End If
        Me.tableProgramRuntimesTable_052023 = CType(MyBase.Tables("ProgramRuntimesTable 052023"),ProgramRuntimesTable_052023DataTable)
        If (initTable = true) Then
            If (Not (Me.tableProgramRuntimesTable_052023) Is Nothing) Then
                Me.tableProgramRuntimesTable_052023.InitVars
            End If
        End If
        Me.tableT_CasAktualizacie = CType(MyBase.Tables("T_CasAktualizacie"),T_CasAktualizacieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_CasAktualizacie) Is Nothing) Then
                Me.tableT_CasAktualizacie.InitVars
            End If
        End If
        Me.tableT_Cis_Agendy = CType(MyBase.Tables("T_Cis_Agendy"),T_Cis_AgendyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_Agendy) Is Nothing) Then
                Me.tableT_Cis_Agendy.InitVars
            End If
        End If
        Me.tableT_Cis_CisRady = CType(MyBase.Tables("T_Cis_CisRady"),T_Cis_CisRadyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_CisRady) Is Nothing) Then
                Me.tableT_Cis_CisRady.InitVars
            End If
        End If
        Me.tableT_Cis_CisRadyFa = CType(MyBase.Tables("T_Cis_CisRadyFa"),T_Cis_CisRadyFaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_CisRadyFa) Is Nothing) Then
                Me.tableT_Cis_CisRadyFa.InitVars
            End If
        End If
        Me.tableT_Cis_DruhObjD = CType(MyBase.Tables("T_Cis_DruhObjD"),T_Cis_DruhObjDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_DruhObjD) Is Nothing) Then
                Me.tableT_Cis_DruhObjD.InitVars
            End If
        End If
        Me.tableT_Cis_DruhyPrist = CType(MyBase.Tables("T_Cis_DruhyPrist"),T_Cis_DruhyPristDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_DruhyPrist) Is Nothing) Then
                Me.tableT_Cis_DruhyPrist.InitVars
            End If
        End If
        Me.tableT_Cis_Ini = CType(MyBase.Tables("T_Cis_Ini"),T_Cis_IniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_Ini) Is Nothing) Then
                Me.tableT_Cis_Ini.InitVars
            End If
        End If
        Me.tableT_Cis_KategorieZariadeni = CType(MyBase.Tables("T_Cis_KategorieZariadeni"),T_Cis_KategorieZariadeniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_KategorieZariadeni) Is Nothing) Then
                Me.tableT_Cis_KategorieZariadeni.InitVars
            End If
        End If
        Me.tableT_Cis_ModulTypSubor = CType(MyBase.Tables("T_Cis_ModulTypSubor"),T_Cis_ModulTypSuborDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_ModulTypSubor) Is Nothing) Then
                Me.tableT_Cis_ModulTypSubor.InitVars
            End If
        End If
        Me.tableT_Cis_Moduly = CType(MyBase.Tables("T_Cis_Moduly"),T_Cis_ModulyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_Moduly) Is Nothing) Then
                Me.tableT_Cis_Moduly.InitVars
            End If
        End If
        Me.tableT_Cis_ObjD_ZakOdkial = CType(MyBase.Tables("T_Cis_ObjD_ZakOdkial"),T_Cis_ObjD_ZakOdkialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_ObjD_ZakOdkial) Is Nothing) Then
                Me.tableT_Cis_ObjD_ZakOdkial.InitVars
            End If
        End If
        Me.tableT_Cis_PravFormy = CType(MyBase.Tables("T_Cis_PravFormy"),T_Cis_PravFormyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_PravFormy) Is Nothing) Then
                Me.tableT_Cis_PravFormy.InitVars
            End If
        End If
        Me.tableT_Cis_PripRet = CType(MyBase.Tables("T_Cis_PripRet"),T_Cis_PripRetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_PripRet) Is Nothing) Then
                Me.tableT_Cis_PripRet.InitVars
            End If
        End If
        Me.tableT_Cis_Roky = CType(MyBase.Tables("T_Cis_Roky"),T_Cis_RokyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_Roky) Is Nothing) Then
                Me.tableT_Cis_Roky.InitVars
            End If
        End If
        Me.tableT_Cis_RokyMesiace = CType(MyBase.Tables("T_Cis_RokyMesiace"),T_Cis_RokyMesiaceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_RokyMesiace) Is Nothing) Then
                Me.tableT_Cis_RokyMesiace.InitVars
            End If
        End If
        Me.tableT_Cis_SpolDruhObjD = CType(MyBase.Tables("T_Cis_SpolDruhObjD"),T_Cis_SpolDruhObjDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_SpolDruhObjD) Is Nothing) Then
                Me.tableT_Cis_SpolDruhObjD.InitVars
            End If
        End If
        Me.tableT_Cis_Spolocnosti = CType(MyBase.Tables("T_Cis_Spolocnosti"),T_Cis_SpolocnostiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_Spolocnosti) Is Nothing) Then
                Me.tableT_Cis_Spolocnosti.InitVars
            End If
        End If
        Me.tableT_Cis_Staty = CType(MyBase.Tables("T_Cis_Staty"),T_Cis_StatyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_Staty) Is Nothing) Then
                Me.tableT_Cis_Staty.InitVars
            End If
        End If
        Me.tableT_Cis_StavyZariadenia = CType(MyBase.Tables("T_Cis_StavyZariadenia"),T_Cis_StavyZariadeniaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_StavyZariadenia) Is Nothing) Then
                Me.tableT_Cis_StavyZariadenia.InitVars
            End If
        End If
        Me.tableT_Cis_Tituly = CType(MyBase.Tables("T_Cis_Tituly"),T_Cis_TitulyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_Tituly) Is Nothing) Then
                Me.tableT_Cis_Tituly.InitVars
            End If
        End If
        Me.tableT_Cis_TypObj = CType(MyBase.Tables("T_Cis_TypObj"),T_Cis_TypObjDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_TypObj) Is Nothing) Then
                Me.tableT_Cis_TypObj.InitVars
            End If
        End If
        Me.tableT_Cis_TypSubor = CType(MyBase.Tables("T_Cis_TypSubor"),T_Cis_TypSuborDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_TypSubor) Is Nothing) Then
                Me.tableT_Cis_TypSubor.InitVars
            End If
        End If
        Me.tableT_Cis_TypyFirmy = CType(MyBase.Tables("T_Cis_TypyFirmy"),T_Cis_TypyFirmyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_TypyFirmy) Is Nothing) Then
                Me.tableT_Cis_TypyFirmy.InitVars
            End If
        End If
        Me.tableT_Cis_TypyKont = CType(MyBase.Tables("T_Cis_TypyKont"),T_Cis_TypyKontDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_TypyKont) Is Nothing) Then
                Me.tableT_Cis_TypyKont.InitVars
            End If
        End If
        Me.tableT_Cis_VznikFirmy = CType(MyBase.Tables("T_Cis_VznikFirmy"),T_Cis_VznikFirmyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_VznikFirmy) Is Nothing) Then
                Me.tableT_Cis_VznikFirmy.InitVars
            End If
        End If
        Me.tableT_Cis_ZdrojeFirmy = CType(MyBase.Tables("T_Cis_ZdrojeFirmy"),T_Cis_ZdrojeFirmyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Cis_ZdrojeFirmy) Is Nothing) Then
                Me.tableT_Cis_ZdrojeFirmy.InitVars
            End If
        End If
        Me.tableT_DatovaZostavaPlanUdrzby = CType(MyBase.Tables("T_DatovaZostavaPlanUdrzby"),T_DatovaZostavaPlanUdrzbyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_DatovaZostavaPlanUdrzby) Is Nothing) Then
                Me.tableT_DatovaZostavaPlanUdrzby.InitVars
            End If
        End If
        Me.tableT_Fa = CType(MyBase.Tables("T_Fa"),T_FaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Fa) Is Nothing) Then
                Me.tableT_Fa.InitVars
            End If
        End If
        Me.tableT_Firmy = CType(MyBase.Tables("T_Firmy"),T_FirmyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Firmy) Is Nothing) Then
                Me.tableT_Firmy.InitVars
            End If
        End If
        Me.tableT_Firmy_Kontakty = CType(MyBase.Tables("T_Firmy_Kontakty"),T_Firmy_KontaktyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Firmy_Kontakty) Is Nothing) Then
                Me.tableT_Firmy_Kontakty.InitVars
            End If
        End If
        Me.tableT_Firmy_Osoby = CType(MyBase.Tables("T_Firmy_Osoby"),T_Firmy_OsobyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Firmy_Osoby) Is Nothing) Then
                Me.tableT_Firmy_Osoby.InitVars
            End If
        End If
        Me.tableT_Firmy_TypFirmy = CType(MyBase.Tables("T_Firmy_TypFirmy"),T_Firmy_TypFirmyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Firmy_TypFirmy) Is Nothing) Then
                Me.tableT_Firmy_TypFirmy.InitVars
            End If
        End If
        Me.tableT_Kalk_Pracoviska = CType(MyBase.Tables("T_Kalk_Pracoviska"),T_Kalk_PracoviskaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Kalk_Pracoviska) Is Nothing) Then
                Me.tableT_Kalk_Pracoviska.InitVars
            End If
        End If
        Me.tableT_KoefZavOdPriemVykonov = CType(MyBase.Tables("T_KoefZavOdPriemVykonov"),T_KoefZavOdPriemVykonovDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_KoefZavOdPriemVykonov) Is Nothing) Then
                Me.tableT_KoefZavOdPriemVykonov.InitVars
            End If
        End If
        Me.tableT_Obj = CType(MyBase.Tables("T_Obj"),T_ObjDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Obj) Is Nothing) Then
                Me.tableT_Obj.InitVars
            End If
        End If
        Me.tableT_Obj_Pohoda = CType(MyBase.Tables("T_Obj_Pohoda"),T_Obj_PohodaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Obj_Pohoda) Is Nothing) Then
                Me.tableT_Obj_Pohoda.InitVars
            End If
        End If
        Me.tableT_Obj_PohodaZluc = CType(MyBase.Tables("T_Obj_PohodaZluc"),T_Obj_PohodaZlucDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Obj_PohodaZluc) Is Nothing) Then
                Me.tableT_Obj_PohodaZluc.InitVars
            End If
        End If
        Me.tableT_Operacie = CType(MyBase.Tables("T_Operacie"),T_OperacieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Operacie) Is Nothing) Then
                Me.tableT_Operacie.InitVars
            End If
        End If
        Me.tableT_Operacie_2017 = CType(MyBase.Tables("T_Operacie_2017"),T_Operacie_2017DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Operacie_2017) Is Nothing) Then
                Me.tableT_Operacie_2017.InitVars
            End If
        End If
        Me.tableT_OperacieOdpis = CType(MyBase.Tables("T_OperacieOdpis"),T_OperacieOdpisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_OperacieOdpis) Is Nothing) Then
                Me.tableT_OperacieOdpis.InitVars
            End If
        End If
        Me.tableT_OperacieOdpis_2017 = CType(MyBase.Tables("T_OperacieOdpis_2017"),T_OperacieOdpis_2017DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_OperacieOdpis_2017) Is Nothing) Then
                Me.tableT_OperacieOdpis_2017.InitVars
            End If
        End If
        Me.tableT_Postupy = CType(MyBase.Tables("T_Postupy"),T_PostupyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Postupy) Is Nothing) Then
                Me.tableT_Postupy.InitVars
            End If
        End If
        Me.tableT_Postupy_2017 = CType(MyBase.Tables("T_Postupy_2017"),T_Postupy_2017DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Postupy_2017) Is Nothing) Then
                Me.tableT_Postupy_2017.InitVars
            End If
        End If
        Me.tableT_Pracoviska = CType(MyBase.Tables("T_Pracoviska"),T_PracoviskaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Pracoviska) Is Nothing) Then
                Me.tableT_Pracoviska.InitVars
            End If
        End If
        Me.tableT_Pracoviska_Plan_Rocny = CType(MyBase.Tables("T_Pracoviska_Plan_Rocny"),T_Pracoviska_Plan_RocnyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Pracoviska_Plan_Rocny) Is Nothing) Then
                Me.tableT_Pracoviska_Plan_Rocny.InitVars
            End If
        End If
        Me.tableT_PridHodnPlan = CType(MyBase.Tables("T_PridHodnPlan"),T_PridHodnPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PridHodnPlan) Is Nothing) Then
                Me.tableT_PridHodnPlan.InitVars
            End If
        End If
        Me.tableT_Prikazy = CType(MyBase.Tables("T_Prikazy"),T_PrikazyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Prikazy) Is Nothing) Then
                Me.tableT_Prikazy.InitVars
            End If
        End If
        Me.tableT_Prikazy_2017 = CType(MyBase.Tables("T_Prikazy_2017"),T_Prikazy_2017DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Prikazy_2017) Is Nothing) Then
                Me.tableT_Prikazy_2017.InitVars
            End If
        End If
        Me.tableT_Subory = CType(MyBase.Tables("T_Subory"),T_SuboryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Subory) Is Nothing) Then
                Me.tableT_Subory.InitVars
            End If
        End If
        Me.tableT_TPV2000_OdvOper_Full = CType(MyBase.Tables("T_TPV2000_OdvOper_Full"),T_TPV2000_OdvOper_FullDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_TPV2000_OdvOper_Full) Is Nothing) Then
                Me.tableT_TPV2000_OdvOper_Full.InitVars
            End If
        End If
        Me.tableT_TPV2000_VydMat_Full = CType(MyBase.Tables("T_TPV2000_VydMat_Full"),T_TPV2000_VydMat_FullDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_TPV2000_VydMat_Full) Is Nothing) Then
                Me.tableT_TPV2000_VydMat_Full.InitVars
            End If
        End If
        Me.tableT_UctDennik = CType(MyBase.Tables("T_UctDennik"),T_UctDennikDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_UctDennik) Is Nothing) Then
                Me.tableT_UctDennik.InitVars
            End If
        End If
        Me.tableT_Uzivatelia = CType(MyBase.Tables("T_Uzivatelia"),T_UzivateliaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Uzivatelia) Is Nothing) Then
                Me.tableT_Uzivatelia.InitVars
            End If
        End If
        Me.tableT_VykVyrMesPrac = CType(MyBase.Tables("T_VykVyrMesPrac"),T_VykVyrMesPracDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_VykVyrMesPrac) Is Nothing) Then
                Me.tableT_VykVyrMesPrac.InitVars
            End If
        End If
        Me.tableT_Zariadenia = CType(MyBase.Tables("T_Zariadenia"),T_ZariadeniaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Zariadenia) Is Nothing) Then
                Me.tableT_Zariadenia.InitVars
            End If
        End If
        Me.tableT_ZvarackyZaznamy = CType(MyBase.Tables("T_ZvarackyZaznamy"),T_ZvarackyZaznamyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ZvarackyZaznamy) Is Nothing) Then
                Me.tableT_ZvarackyZaznamy.InitVars
            End If
        End If
        Me.tableT_ZvarackyZaznamyPoDnoch = CType(MyBase.Tables("T_ZvarackyZaznamyPoDnoch"),T_ZvarackyZaznamyPoDnochDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ZvarackyZaznamyPoDnoch) Is Nothing) Then
                Me.tableT_ZvarackyZaznamyPoDnoch.InitVars
            End If
        End If
        Me.tableTPV2000_OdvOper = CType(MyBase.Tables("TPV2000_OdvOper"),TPV2000_OdvOperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_OdvOper) Is Nothing) Then
                Me.tableTPV2000_OdvOper.InitVars
            End If
        End If
        Me.tableTPV2000_OdvOper_Full = CType(MyBase.Tables("TPV2000_OdvOper_Full"),TPV2000_OdvOper_FullDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_OdvOper_Full) Is Nothing) Then
                Me.tableTPV2000_OdvOper_Full.InitVars
            End If
        End If
        Me.tableTPV2000_StavzZak = CType(MyBase.Tables("TPV2000_StavzZak"),TPV2000_StavzZakDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_StavzZak) Is Nothing) Then
                Me.tableTPV2000_StavzZak.InitVars
            End If
        End If
        Me.tableTPV2000_VydMat = CType(MyBase.Tables("TPV2000_VydMat"),TPV2000_VydMatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_VydMat) Is Nothing) Then
                Me.tableTPV2000_VydMat.InitVars
            End If
        End If
        Me.tableTPV2000_VydMat_Full = CType(MyBase.Tables("TPV2000_VydMat_Full"),TPV2000_VydMat_FullDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_VydMat_Full) Is Nothing) Then
                Me.tableTPV2000_VydMat_Full.InitVars
            End If
        End If
        Me.tableTPV2000_ZoznamOper = CType(MyBase.Tables("TPV2000_ZoznamOper"),TPV2000_ZoznamOperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_ZoznamOper) Is Nothing) Then
                Me.tableTPV2000_ZoznamOper.InitVars
            End If
        End If
        Me.tableTPV2000_ZoznamPracovisk = CType(MyBase.Tables("TPV2000_ZoznamPracovisk"),TPV2000_ZoznamPracoviskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_ZoznamPracovisk) Is Nothing) Then
                Me.tableTPV2000_ZoznamPracovisk.InitVars
            End If
        End If
        Me.tableTPV2000_ZoznamPracovnikov = CType(MyBase.Tables("TPV2000_ZoznamPracovnikov"),TPV2000_ZoznamPracovnikovDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_ZoznamPracovnikov) Is Nothing) Then
                Me.tableTPV2000_ZoznamPracovnikov.InitVars
            End If
        End If
        Me.tableTPV2000_ZoznamVP = CType(MyBase.Tables("TPV2000_ZoznamVP"),TPV2000_ZoznamVPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_ZoznamVP) Is Nothing) Then
                Me.tableTPV2000_ZoznamVP.InitVars
            End If
        End If
        Me.tableTPV2000_ZoznamZak = CType(MyBase.Tables("TPV2000_ZoznamZak"),TPV2000_ZoznamZakDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPV2000_ZoznamZak) Is Nothing) Then
                Me.tableTPV2000_ZoznamZak.InitVars
            End If
        End If
        Me.tableV_160_Temp = CType(MyBase.Tables("V_160_Temp"),V_160_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_160_Temp) Is Nothing) Then
                Me.tableV_160_Temp.InitVars
            End If
        End If
        Me.tableV_Fa = CType(MyBase.Tables("V_Fa"),V_FaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Fa) Is Nothing) Then
                Me.tableV_Fa.InitVars
            End If
        End If
        Me.tableV_Firmy = CType(MyBase.Tables("V_Firmy"),V_FirmyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Firmy) Is Nothing) Then
                Me.tableV_Firmy.InitVars
            End If
        End If
        Me.tableV_Firmy_Kontakty = CType(MyBase.Tables("V_Firmy_Kontakty"),V_Firmy_KontaktyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Firmy_Kontakty) Is Nothing) Then
                Me.tableV_Firmy_Kontakty.InitVars
            End If
        End If
        Me.tableV_Firmy_Osoby = CType(MyBase.Tables("V_Firmy_Osoby"),V_Firmy_OsobyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Firmy_Osoby) Is Nothing) Then
                Me.tableV_Firmy_Osoby.InitVars
            End If
        End If
        Me.tableV_Moduly_TypySuborov = CType(MyBase.Tables("V_Moduly_TypySuborov"),V_Moduly_TypySuborovDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Moduly_TypySuborov) Is Nothing) Then
                Me.tableV_Moduly_TypySuborov.InitVars
            End If
        End If
        Me.tableV_Obj_Napln = CType(MyBase.Tables("V_Obj_Napln"),V_Obj_NaplnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Obj_Napln) Is Nothing) Then
                Me.tableV_Obj_Napln.InitVars
            End If
        End If
        Me.tableV_Obj_PohodaZluc = CType(MyBase.Tables("V_Obj_PohodaZluc"),V_Obj_PohodaZlucDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Obj_PohodaZluc) Is Nothing) Then
                Me.tableV_Obj_PohodaZluc.InitVars
            End If
        End If
        Me.tableV_Obj_Prikazy = CType(MyBase.Tables("V_Obj_Prikazy"),V_Obj_PrikazyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Obj_Prikazy) Is Nothing) Then
                Me.tableV_Obj_Prikazy.InitVars
            End If
        End If
        Me.tableV_ObjD_Vyhodnotenie = CType(MyBase.Tables("V_ObjD_Vyhodnotenie"),V_ObjD_VyhodnotenieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_ObjD_Vyhodnotenie) Is Nothing) Then
                Me.tableV_ObjD_Vyhodnotenie.InitVars
            End If
        End If
        Me.tableV_Objednavky = CType(MyBase.Tables("V_Objednavky"),V_ObjednavkyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Objednavky) Is Nothing) Then
                Me.tableV_Objednavky.InitVars
            End If
        End If
        Me.tableV_Operacie = CType(MyBase.Tables("V_Operacie"),V_OperacieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Operacie) Is Nothing) Then
                Me.tableV_Operacie.InitVars
            End If
        End If
        Me.tableV_OperacieOdpis = CType(MyBase.Tables("V_OperacieOdpis"),V_OperacieOdpisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_OperacieOdpis) Is Nothing) Then
                Me.tableV_OperacieOdpis.InitVars
            End If
        End If
        Me.tableV_OperacieOdpis_PoPracPoMes = CType(MyBase.Tables("V_OperacieOdpis_PoPracPoMes"),V_OperacieOdpis_PoPracPoMesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_OperacieOdpis_PoPracPoMes) Is Nothing) Then
                Me.tableV_OperacieOdpis_PoPracPoMes.InitVars
            End If
        End If
        Me.tableV_OperacieOdpis_PoPracPoMes_Vykon = CType(MyBase.Tables("V_OperacieOdpis_PoPracPoMes_Vykon"),V_OperacieOdpis_PoPracPoMes_VykonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_OperacieOdpis_PoPracPoMes_Vykon) Is Nothing) Then
                Me.tableV_OperacieOdpis_PoPracPoMes_Vykon.InitVars
            End If
        End If
        Me.tableV_PlanVykonMesPracStlpec = CType(MyBase.Tables("V_PlanVykonMesPracStlpec"),V_PlanVykonMesPracStlpecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_PlanVykonMesPracStlpec) Is Nothing) Then
                Me.tableV_PlanVykonMesPracStlpec.InitVars
            End If
        End If
        Me.tableV_PlanVykonMesPracStlpec_Dopln = CType(MyBase.Tables("V_PlanVykonMesPracStlpec_Dopln"),V_PlanVykonMesPracStlpec_DoplnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_PlanVykonMesPracStlpec_Dopln) Is Nothing) Then
                Me.tableV_PlanVykonMesPracStlpec_Dopln.InitVars
            End If
        End If
        Me.tableV_Pohoda_Prijemky = CType(MyBase.Tables("V_Pohoda_Prijemky"),V_Pohoda_PrijemkyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Pohoda_Prijemky) Is Nothing) Then
                Me.tableV_Pohoda_Prijemky.InitVars
            End If
        End If
        Me.tableV_Pracoviska = CType(MyBase.Tables("V_Pracoviska"),V_PracoviskaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Pracoviska) Is Nothing) Then
                Me.tableV_Pracoviska.InitVars
            End If
        End If
        Me.tableV_Pracoviska_Plan_Rocny = CType(MyBase.Tables("V_Pracoviska_Plan_Rocny"),V_Pracoviska_Plan_RocnyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Pracoviska_Plan_Rocny) Is Nothing) Then
                Me.tableV_Pracoviska_Plan_Rocny.InitVars
            End If
        End If
        Me.tableV_PridHodnPlanSkut_Mes = CType(MyBase.Tables("V_PridHodnPlanSkut_Mes"),V_PridHodnPlanSkut_MesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_PridHodnPlanSkut_Mes) Is Nothing) Then
                Me.tableV_PridHodnPlanSkut_Mes.InitVars
            End If
        End If
        Me.tableV_PridHodnPlanSkut_Mes_Kumul = CType(MyBase.Tables("V_PridHodnPlanSkut_Mes_Kumul"),V_PridHodnPlanSkut_Mes_KumulDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_PridHodnPlanSkut_Mes_Kumul) Is Nothing) Then
                Me.tableV_PridHodnPlanSkut_Mes_Kumul.InitVars
            End If
        End If
        Me.tableV_Subory = CType(MyBase.Tables("V_Subory"),V_SuboryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Subory) Is Nothing) Then
                Me.tableV_Subory.InitVars
            End If
        End If
        Me.tableV_UctDennik = CType(MyBase.Tables("V_UctDennik"),V_UctDennikDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_UctDennik) Is Nothing) Then
                Me.tableV_UctDennik.InitVars
            End If
        End If
        Me.tableV_Uzivatelia = CType(MyBase.Tables("V_Uzivatelia"),V_UzivateliaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Uzivatelia) Is Nothing) Then
                Me.tableV_Uzivatelia.InitVars
            End If
        End If
        Me.tableV_VykVyrMes = CType(MyBase.Tables("V_VykVyrMes"),V_VykVyrMesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_VykVyrMes) Is Nothing) Then
                Me.tableV_VykVyrMes.InitVars
            End If
        End If
        Me.tableV_VykVyrMes_Dopl = CType(MyBase.Tables("V_VykVyrMes_Dopl"),V_VykVyrMes_DoplDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_VykVyrMes_Dopl) Is Nothing) Then
                Me.tableV_VykVyrMes_Dopl.InitVars
            End If
        End If
        Me.tableV_VykVyrMes_Kumul = CType(MyBase.Tables("V_VykVyrMes_Kumul"),V_VykVyrMes_KumulDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_VykVyrMes_Kumul) Is Nothing) Then
                Me.tableV_VykVyrMes_Kumul.InitVars
            End If
        End If
        Me.tableV_VykVyrMes_Kumul_Dopl = CType(MyBase.Tables("V_VykVyrMes_Kumul_Dopl"),V_VykVyrMes_Kumul_DoplDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_VykVyrMes_Kumul_Dopl) Is Nothing) Then
                Me.tableV_VykVyrMes_Kumul_Dopl.InitVars
            End If
        End If
        Me.tableV_VykVyrMesPrac_Insert = CType(MyBase.Tables("V_VykVyrMesPrac_Insert"),V_VykVyrMesPrac_InsertDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_VykVyrMesPrac_Insert) Is Nothing) Then
                Me.tableV_VykVyrMesPrac_Insert.InitVars
            End If
        End If
        Me.tableV_VykVyrMesPrac_Kumul = CType(MyBase.Tables("V_VykVyrMesPrac_Kumul"),V_VykVyrMesPrac_KumulDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_VykVyrMesPrac_Kumul) Is Nothing) Then
                Me.tableV_VykVyrMesPrac_Kumul.InitVars
            End If
        End If
        Me.tableV_Zariadenia = CType(MyBase.Tables("V_Zariadenia"),V_ZariadeniaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Zariadenia) Is Nothing) Then
                Me.tableV_Zariadenia.InitVars
            End If
        End If
        Me.tableV_ZvarackyZaznamy = CType(MyBase.Tables("V_ZvarackyZaznamy"),V_ZvarackyZaznamyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_ZvarackyZaznamy) Is Nothing) Then
                Me.tableV_ZvarackyZaznamy.InitVars
            End If
        End If
        Me.tableV_ZvarackyZaznamy_Temp = CType(MyBase.Tables("V_ZvarackyZaznamy_Temp"),V_ZvarackyZaznamy_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_ZvarackyZaznamy_Temp) Is Nothing) Then
                Me.tableV_ZvarackyZaznamy_Temp.InitVars
            End If
        End If
        Me.tableV_ZvarackyZaznamy_Temp1 = CType(MyBase.Tables("V_ZvarackyZaznamy_Temp1"),V_ZvarackyZaznamy_Temp1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_ZvarackyZaznamy_Temp1) Is Nothing) Then
                Me.tableV_ZvarackyZaznamy_Temp1.InitVars
            End If
        End If
        Me.tableV_ZvarackyZaznamyPoDnoch = CType(MyBase.Tables("V_ZvarackyZaznamyPoDnoch"),V_ZvarackyZaznamyPoDnochDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_ZvarackyZaznamyPoDnoch) Is Nothing) Then
                Me.tableV_ZvarackyZaznamyPoDnoch.InitVars
            End If
        End If
        Me.relationFK_T_Cis_CisRadyFa_T_Cis_Zavody = Me.Relations("FK_T_Cis_CisRadyFa_T_Cis_Zavody")
        Me.relationFK_T_Cis_CisRadyFa_T_Druh_Fa = Me.Relations("FK_T_Cis_CisRadyFa_T_Druh_Fa")
        Me.relationFK_T_Cis_DruhObjD_T_Cis_DruhObjD = Me.Relations("FK_T_Cis_DruhObjD_T_Cis_DruhObjD")
        Me.relationFK_T_Cis_DruhObjD_T_Cis_ObjD_ZakOdkial = Me.Relations("FK_T_Cis_DruhObjD_T_Cis_ObjD_ZakOdkial")
        Me.relationFK_T_Cis_DruhObjD_T_Cis_SpolDruhObjD = Me.Relations("FK_T_Cis_DruhObjD_T_Cis_SpolDruhObjD")
        Me.relationFK_T_Cis_Ini_T_Uzivatelia = Me.Relations("FK_T_Cis_Ini_T_Uzivatelia")
        Me.relationFK_T_Cis_ModulTypSubor_T_Cis_Moduly = Me.Relations("FK_T_Cis_ModulTypSubor_T_Cis_Moduly")
        Me.relationFK_T_Cis_ModulTypSubor_T_Cis_TypSubor = Me.Relations("FK_T_Cis_ModulTypSubor_T_Cis_TypSubor")
        Me.relationFK_T_Cis_RokyMesiace_T_Cis_Roky = Me.Relations("FK_T_Cis_RokyMesiace_T_Cis_Roky")
        Me.relationFK_T_Fa_T_Cis_Agendy = Me.Relations("FK_T_Fa_T_Cis_Agendy")
        Me.relationFK_T_Fa_T_Cis_Zavody = Me.Relations("FK_T_Fa_T_Cis_Zavody")
        Me.relationFK_T_Firmy_T_Cis_PravFormy = Me.Relations("FK_T_Firmy_T_Cis_PravFormy")
        Me.relationFK_T_Firmy_T_Cis_Staty = Me.Relations("FK_T_Firmy_T_Cis_Staty")
        Me.relationFK_T_Firmy_T_Uzivatelia = Me.Relations("FK_T_Firmy_T_Uzivatelia")
        Me.relationFK_T_Firmy_Kontakty_T_Cis_TypyKont = Me.Relations("FK_T_Firmy_Kontakty_T_Cis_TypyKont")
        Me.relationFK_T_Firmy_Kontakty_T_Firmy = Me.Relations("FK_T_Firmy_Kontakty_T_Firmy")
        Me.relationFK_T_Firmy_Kontakty_T_Firmy_Osoby = Me.Relations("FK_T_Firmy_Kontakty_T_Firmy_Osoby")
        Me.relationFK_T_Firmy_Kontakty_T_Uzivatelia = Me.Relations("FK_T_Firmy_Kontakty_T_Uzivatelia")
        Me.relationFK_T_Firmy_Kontakty_T_Uzivatelia1 = Me.Relations("FK_T_Firmy_Kontakty_T_Uzivatelia1")
        Me.relationFK_T_Firmy_Osoby_T_Cis_Tituly = Me.Relations("FK_T_Firmy_Osoby_T_Cis_Tituly")
        Me.relationFK_T_Firmy_Osoby_T_Cis_Tituly1 = Me.Relations("FK_T_Firmy_Osoby_T_Cis_Tituly1")
        Me.relationFK_T_Firmy_Osoby_T_Firmy = Me.Relations("FK_T_Firmy_Osoby_T_Firmy")
        Me.relationFK_T_Firmy_Osoby_T_Uzivatelia = Me.Relations("FK_T_Firmy_Osoby_T_Uzivatelia")
        Me.relationFK_T_Firmy_Osoby_T_Uzivatelia1 = Me.Relations("FK_T_Firmy_Osoby_T_Uzivatelia1")
        Me.relationFK_T_Adr_TypFirmy_T_Cis_TypyFirmy = Me.Relations("FK_T_Adr_TypFirmy_T_Cis_TypyFirmy")
        Me.relationFK_T_Obj_T_Cis_DruhObjD = Me.Relations("FK_T_Obj_T_Cis_DruhObjD")
        Me.relationFK_T_Pracoviska_T_Kalk_Pracoviska = Me.Relations("FK_T_Pracoviska_T_Kalk_Pracoviska")
        Me.relationFK_T_Pracoviska_Plan_Rocny_T_Pracoviska = Me.Relations("FK_T_Pracoviska_Plan_Rocny_T_Pracoviska")
        Me.relationFK_T_Pracoviska_Plan_T_Cis_Roky = Me.Relations("FK_T_Pracoviska_Plan_T_Cis_Roky")
        Me.relationFK_T_PridanaHodnota_T_Cis_RokyMesiace = Me.Relations("FK_T_PridanaHodnota_T_Cis_RokyMesiace")
        Me.relationFK_T_Subory_T_Cis_TypSubor = Me.Relations("FK_T_Subory_T_Cis_TypSubor")
        Me.relationFK_T_Subory_T_Firmy = Me.Relations("FK_T_Subory_T_Firmy")
        Me.relationFK_T_Subory_T_Firmy_Kontakty = Me.Relations("FK_T_Subory_T_Firmy_Kontakty")
        Me.relationFK_T_Subory_T_Moduly = Me.Relations("FK_T_Subory_T_Moduly")
        Me.relationFK_T_Subory_T_Uzivatelia = Me.Relations("FK_T_Subory_T_Uzivatelia")
        Me.relationFK_T_UctDennik_T_Cis_Zavody = Me.Relations("FK_T_UctDennik_T_Cis_Zavody")
        Me.relationFK_T_Uzivatelia_T_Cis_DruhyPrist = Me.Relations("FK_T_Uzivatelia_T_Cis_DruhyPrist")
        Me.relationFK_T_Uzivatelia_T_Cis_DruhyPrist1 = Me.Relations("FK_T_Uzivatelia_T_Cis_DruhyPrist1")
        Me.relationFK_T_Uzivatelia_T_Cis_DruhyPrist2 = Me.Relations("FK_T_Uzivatelia_T_Cis_DruhyPrist2")
        Me.relationFK_T_Uzivatelia_T_Cis_DruhyPrist3 = Me.Relations("FK_T_Uzivatelia_T_Cis_DruhyPrist3")
        Me.relationFK_T_Zariadenia_T_Cis_KategorieZariadeni = Me.Relations("FK_T_Zariadenia_T_Cis_KategorieZariadeni")
        Me.relationFK_T_Zariadenia_T_Cis_StavyZariadenia = Me.Relations("FK_T_Zariadenia_T_Cis_StavyZariadenia")
        Me.relationFK_T_Zariadenia_T_Firmy = Me.Relations("FK_T_Zariadenia_T_Firmy")
        Me.relationFK_T_Zariadenia_T_Uzivatelia = Me.Relations("FK_T_Zariadenia_T_Uzivatelia")
    End Sub
    
End Class
