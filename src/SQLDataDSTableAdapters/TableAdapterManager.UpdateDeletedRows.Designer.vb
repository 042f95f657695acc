Namespace SQLDataDSTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As SQLDataDS, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            Dim changedRows() As Global.System.Data.DataRow
            If (Not (Me._t_PostupyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Postupy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_PostupyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Firmy_TypFirmyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Firmy_TypFirmy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Firmy_TypFirmyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_KoefZavOdPriemVykonovTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_KoefZavOdPriemVykonov.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_KoefZavOdPriemVykonovTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_ObjTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Obj.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_ObjTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Obj_PohodaTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Obj_Pohoda.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Obj_PohodaTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Obj_PohodaZlucTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Obj_PohodaZluc.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Obj_PohodaZlucTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_OperacieTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Operacie.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_OperacieTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Operacie_2017TableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Operacie_2017.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Operacie_2017TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_OperacieOdpisTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_OperacieOdpis.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_OperacieOdpisTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_OperacieOdpis_2017TableAdapter) Is Nothing) Then
                changedRows = dataSet.T_OperacieOdpis_2017.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_OperacieOdpis_2017TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Postupy_2017TableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Postupy_2017.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Postupy_2017TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_ZvarackyZaznamyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_ZvarackyZaznamy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_ZvarackyZaznamyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_PridHodnPlanTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_PridHodnPlan.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_PridHodnPlanTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_PrikazyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Prikazy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_PrikazyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Prikazy_2017TableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Prikazy_2017.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Prikazy_2017TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_SuboryTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Subory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_SuboryTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_TPV2000_OdvOper_FullTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_TPV2000_OdvOper_Full.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_TPV2000_OdvOper_FullTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_TPV2000_VydMat_FullTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_TPV2000_VydMat_Full.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_TPV2000_VydMat_FullTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_UctDennikTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_UctDennik.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_UctDennikTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_VykVyrMesPracTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_VykVyrMesPrac.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_VykVyrMesPracTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_FaTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Fa.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_FaTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_DatovaZostavaPlanUdrzbyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_DatovaZostavaPlanUdrzby.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_DatovaZostavaPlanUdrzbyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_ZdrojeFirmyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_ZdrojeFirmy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_ZdrojeFirmyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_VznikFirmyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_VznikFirmy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_VznikFirmyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter) Is Nothing) Then
                changedRows = dataSet.__ZALSANIX_l_Architekti_l_Brno__.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me.__ZALSANIX_l_Architekti_l_Brno__TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter) Is Nothing) Then
                changedRows = dataSet.__ZALSANIX_l_Architekti_l_Ostrava__.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me.__ZALSANIX_l_Architekti_l_Ostrava__TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter) Is Nothing) Then
                changedRows = dataSet.__ZALSANIX_l_Architekti_l_Praha__.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me.__ZALSANIX_l_Architekti_l_Praha__TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter) Is Nothing) Then
                changedRows = dataSet.__ZALSANIX_l_Architekti_l_Viedeň__.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me.__ZALSANIX_l_Architekti_l_Viedeň__TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._importArchitektovTableAdapter) Is Nothing) Then
                changedRows = dataSet.ImportArchitektov.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._importArchitektovTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._machineAlarmsTableTableAdapter) Is Nothing) Then
                changedRows = dataSet.MachineAlarmsTable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._machineAlarmsTableTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._machineAlarmsTable_052023TableAdapter) Is Nothing) Then
                changedRows = dataSet.MachineAlarmsTable_052023.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._machineAlarmsTable_052023TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._machineStateTableAdapter) Is Nothing) Then
                changedRows = dataSet.MachineState.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._machineStateTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._machineState_052023TableAdapter) Is Nothing) Then
                changedRows = dataSet.MachineState_052023.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._machineState_052023TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._nemecky_hovoriaceTableAdapter) Is Nothing) Then
                changedRows = dataSet.nemecky_hovoriace.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._nemecky_hovoriaceTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._programRuntimesTableTableAdapter) Is Nothing) Then
                changedRows = dataSet.ProgramRuntimesTable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._programRuntimesTableTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._programRuntimesTable_052023TableAdapter) Is Nothing) Then
                changedRows = dataSet.ProgramRuntimesTable_052023.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._programRuntimesTable_052023TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_CasAktualizacieTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_CasAktualizacie.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_CasAktualizacieTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_CisRadyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_CisRady.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_CisRadyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_CisRadyFaTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_CisRadyFa.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_CisRadyFaTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_IniTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_Ini.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_IniTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_ModulTypSuborTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_ModulTypSubor.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_ModulTypSuborTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_PripRetTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_PripRet.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_PripRetTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_TypObjTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_TypObj.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_TypObjTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_ZariadeniaTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Zariadenia.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_ZariadeniaTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Pracoviska_Plan_RocnyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Pracoviska_Plan_Rocny.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Pracoviska_Plan_RocnyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_ZvarackyZaznamyPoDnochTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_ZvarackyZaznamyPoDnoch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_ZvarackyZaznamyPoDnochTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me.__1_9_2022___31_12_2022TableAdapter) Is Nothing) Then
                changedRows = dataSet._1_9_2022___31_12_2022.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me.__1_9_2022___31_12_2022TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_PracoviskaTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Pracoviska.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_PracoviskaTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_AgendyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_Agendy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_AgendyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_DruhObjDTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_DruhObjD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_DruhObjDTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Firmy_KontaktyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Firmy_Kontakty.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Firmy_KontaktyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_TypSuborTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_TypSubor.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_TypSuborTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_KategorieZariadeniTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_KategorieZariadeni.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_KategorieZariadeniTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_ModulyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_Moduly.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_ModulyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_TypyFirmyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_TypyFirmy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_TypyFirmyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_RokyMesiaceTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_RokyMesiace.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_RokyMesiaceTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_StavyZariadeniaTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_StavyZariadenia.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_StavyZariadeniaTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Firmy_OsobyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Firmy_Osoby.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Firmy_OsobyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Kalk_PracoviskaTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Kalk_Pracoviska.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Kalk_PracoviskaTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_TypyKontTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_TypyKont.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_TypyKontTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_SpolocnostiTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_Spolocnosti.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_SpolocnostiTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_SpolDruhObjDTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_SpolDruhObjD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_SpolDruhObjDTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_RokyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_Roky.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_RokyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_ObjD_ZakOdkialTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_ObjD_ZakOdkial.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_ObjD_ZakOdkialTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_TitulyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_Tituly.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_TitulyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_FirmyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Firmy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_FirmyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_StatyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_Staty.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_StatyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_PravFormyTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_PravFormy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_PravFormyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_UzivateliaTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Uzivatelia.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_UzivateliaTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._t_Cis_DruhyPristTableAdapter) Is Nothing) Then
                changedRows = dataSet.T_Cis_DruhyPrist.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._t_Cis_DruhyPristTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            Return result
        End Function
        
    End Class
    
End Namespace
