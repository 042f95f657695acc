Namespace SQLDataDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_ZvarackyZaznamyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T_ZvarackyZaznamy"
            tableMapping.ColumnMappings.Add("Kod", "Kod")
            tableMapping.ColumnMappings.Add("CisloImportu", "CisloImportu")
            tableMapping.ColumnMappings.Add("StartovaciCas", "StartovaciCas")
            tableMapping.ColumnMappings.Add("CasZvarania", "CasZvarania")
            tableMapping.ColumnMappings.Add("RealnyPrud", "RealnyPrud")
            tableMapping.ColumnMappings.Add("RealneNapatie", "RealneNapatie")
            tableMapping.ColumnMappings.Add("RealnyVykon", "RealnyVykon")
            tableMapping.ColumnMappings.Add("RealnaEnergia", "RealnaEnergia")
            tableMapping.ColumnMappings.Add("OdberPrudu", "OdberPrudu")
            tableMapping.ColumnMappings.Add("SilaMotora", "SilaMotora")
            tableMapping.ColumnMappings.Add("DruhZaznamu", "DruhZaznamu")
            tableMapping.ColumnMappings.Add("RealnaRychlostPosuvu", "RealnaRychlostPosuvu")
            tableMapping.ColumnMappings.Add("VyrobenyDielec", "VyrobenyDielec")
            tableMapping.ColumnMappings.Add("Pracovnik", "Pracovnik")
            tableMapping.ColumnMappings.Add("Zvaracka", "Zvaracka")
            tableMapping.ColumnMappings.Add("Zapnutie", "Zapnutie")
            tableMapping.ColumnMappings.Add("Vypnutie", "Vypnutie")
            tableMapping.ColumnMappings.Add("PocetChyb16711", "PocetChyb16711")
            tableMapping.ColumnMappings.Add("PocetChyb16712", "PocetChyb16712")
            tableMapping.ColumnMappings.Add("PocetChyb99999", "PocetChyb99999")
            tableMapping.ColumnMappings.Add("PocetChyb11124", "PocetChyb11124")
            tableMapping.ColumnMappings.Add("PocetChyb11216", "PocetChyb11216")
            tableMapping.ColumnMappings.Add("PocetChyb382", "PocetChyb382")
            tableMapping.ColumnMappings.Add("DobaChoduStroja", "DobaChoduStroja")
            tableMapping.ColumnMappings.Add("VypnutieNormal", "VypnutieNormal")
            tableMapping.ColumnMappings.Add("VypnutieChyba", "VypnutieChyba")
            tableMapping.ColumnMappings.Add("DobaVChybe", "DobaVChybe")
            tableMapping.ColumnMappings.Add("DobaVUdrzbe", "DobaVUdrzbe")
            tableMapping.ColumnMappings.Add("ChybaPrerusenieUzivatelom", "ChybaPrerusenieUzivatelom")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[T_ZvarackyZaznamy] WHERE (([Kod] = @Original_Kod) AND ((@IsNu"& _ 
                "ll_CisloImportu = 1 AND [CisloImportu] IS NULL) OR ([CisloImportu] = @Original_C"& _ 
                "isloImportu)) AND ((@IsNull_StartovaciCas = 1 AND [StartovaciCas] IS NULL) OR (["& _ 
                "StartovaciCas] = @Original_StartovaciCas)) AND ((@IsNull_CasZvarania = 1 AND [Ca"& _ 
                "sZvarania] IS NULL) OR ([CasZvarania] = @Original_CasZvarania)) AND ((@IsNull_Re"& _ 
                "alnyPrud = 1 AND [RealnyPrud] IS NULL) OR ([RealnyPrud] = @Original_RealnyPrud))"& _ 
                " AND ((@IsNull_RealneNapatie = 1 AND [RealneNapatie] IS NULL) OR ([RealneNapatie]"& _ 
                " = @Original_RealneNapatie)) AND ((@IsNull_RealnyVykon = 1 AND [RealnyVykon] IS "& _ 
                "NULL) OR ([RealnyVykon] = @Original_RealnyVykon)) AND ((@IsNull_RealnaEnergia = "& _ 
                "1 AND [RealnaEnergia] IS NULL) OR ([RealnaEnergia] = @Original_RealnaEnergia)) A"& _ 
                "ND ((@IsNull_OdberPrudu = 1 AND [OdberPrudu] IS NULL) OR ([OdberPrudu] = @Origin"& _ 
                "al_OdberPrudu)) AND ((@IsNull_SilaMotora = 1 AND [SilaMotora] IS NULL) OR ([SilaM"& _ 
                "otora] = @Original_SilaMotora)) AND ((@IsNull_DruhZaznamu = 1 AND [DruhZaznamu] "& _ 
                "IS NULL) OR ([DruhZaznamu] = @Original_DruhZaznamu)) AND ((@IsNull_RealnaRychlos"& _ 
                "tPosuvu = 1 AND [RealnaRychlostPosuvu] IS NULL) OR ([RealnaRychlostPosuvu] = @Or"& _ 
                "iginal_RealnaRychlostPosuvu)) AND ((@IsNull_VyrobenyDielec = 1 AND [VyrobenyDiel"& _ 
                "ec] IS NULL) OR ([VyrobenyDielec] = @Original_VyrobenyDielec)) AND ((@IsNull_Pra"& _ 
                "covnik = 1 AND [Pracovnik] IS NULL) OR ([Pracovnik] = @Original_Pracovnik)) AND "& _ 
                "((@IsNull_Zvaracka = 1 AND [Zvaracka] IS NULL) OR ([Zvaracka] = @Original_Zvara"& _ 
                "cka)) AND ((@IsNull_Zapnutie = 1 AND [Zapnutie] IS NULL) OR ([Zapnutie] = @Origi"& _ 
                "nal_Zapnutie)) AND ((@IsNull_Vypnutie = 1 AND [Vypnutie] IS NULL) OR ([Vypnutie]"& _ 
                " = @Original_Vypnutie)) AND ((@IsNull_PocetChyb16711 = 1 AND [PocetChyb16711] IS"& _ 
                " NULL) OR ([PocetChyb16711] = @Original_PocetChyb16711)) AND ((@IsNull_PocetChyb"& _ 
                "16712 = 1 AND [PocetChyb16712] IS NULL) OR ([PocetChyb16712] = @Original_PocetCh"& _ 
                "yb16712)) AND ((@IsNull_PocetChyb99999 = 1 AND [PocetChyb99999] IS NULL) OR ([Po"& _ 
                "cetChyb99999] = @Original_PocetChyb99999)) AND ((@IsNull_PocetChyb11124 = 1 AND ["& _ 
                "PocetChyb11124] IS NULL) OR ([PocetChyb11124] = @Original_PocetChyb11124)) AND (("& _ 
                "@IsNull_PocetChyb11216 = 1 AND [PocetChyb11216] IS NULL) OR ([PocetChyb11216] = @"& _ 
                "Original_PocetChyb11216)) AND ((@IsNull_PocetChyb382 = 1 AND [PocetChyb382] IS NU"& _ 
                "LL) OR ([PocetChyb382] = @Original_PocetChyb382)) AND ((@IsNull_DobaChoduStroja "& _ 
                "= 1 AND [DobaChoduStroja] IS NULL) OR ([DobaChoduStroja] = @Original_DobaChoduSt"& _ 
                "roja)) AND ((@IsNull_VypnutieNormal = 1 AND [VypnutieNormal] IS NULL) OR ([Vypnu"& _ 
                "tieNormal] = @Original_VypnutieNormal)) AND ((@IsNull_VypnutieChyba = 1 AND [Vyp"& _ 
                "nutieChyba] IS NULL) OR ([VypnutieChyba] = @Original_VypnutieChyba)) AND ((@IsNu"& _ 
                "ll_DobaVChybe = 1 AND [DobaVChybe] IS NULL) OR ([DobaVChybe] = @Original_DobaVCh"& _ 
                "ybe)) AND ((@IsNull_DobaVUdrzbe = 1 AND [DobaVUdrzbe] IS NULL) OR ([DobaVUdrzbe]"& _ 
                " = @Original_DobaVUdrzbe)) AND ((@IsNull_ChybaPrerusenieUzivatelom = 1 AND [Chyba"& _ 
                "PrerusenieUzivatelom] IS NULL) OR ([ChybaPrerusenieUzivatelom] = @Original_Chyba"& _ 
                "PrerusenieUzivatelom)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Kod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Kod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CisloImportu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CisloImportu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CisloImportu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CisloImportu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StartovaciCas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartovaciCas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartovaciCas", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartovaciCas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CasZvarania", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CasZvarania", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CasZvarania", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CasZvarania", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealnyPrud", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealnyPrud", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealnyPrud", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnyPrud", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealneNapatie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealneNapatie", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealneNapatie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealneNapatie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealnyVykon", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealnyVykon", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealnyVykon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnyVykon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealnaEnergia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealnaEnergia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealnaEnergia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnaEnergia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OdberPrudu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OdberPrudu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OdberPrudu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OdberPrudu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SilaMotora", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SilaMotora", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SilaMotora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "SilaMotora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DruhZaznamu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DruhZaznamu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DruhZaznamu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DruhZaznamu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealnaRychlostPosuvu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealnaRychlostPosuvu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealnaRychlostPosuvu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnaRychlostPosuvu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VyrobenyDielec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VyrobenyDielec", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VyrobenyDielec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VyrobenyDielec", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Pracovnik", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pracovnik", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pracovnik", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pracovnik", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Zvaracka", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zvaracka", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Zvaracka", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zvaracka", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Zapnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zapnutie", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Zapnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zapnutie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Vypnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vypnutie", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vypnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vypnutie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb16711", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16711", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb16711", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16711", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb16712", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16712", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb16712", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16712", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb99999", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb99999", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb99999", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb99999", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb11124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11124", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb11124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11124", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb11216", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11216", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb11216", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11216", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb382", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb382", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb382", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb382", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DobaChoduStroja", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DobaChoduStroja", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DobaChoduStroja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "DobaChoduStroja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VypnutieNormal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieNormal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VypnutieNormal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieNormal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VypnutieChyba", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieChyba", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VypnutieChyba", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieChyba", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DobaVChybe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DobaVChybe", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DobaVChybe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DobaVChybe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DobaVUdrzbe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DobaVUdrzbe", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DobaVUdrzbe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DobaVUdrzbe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChybaPrerusenieUzivatelom", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChybaPrerusenieUzivatelom", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChybaPrerusenieUzivatelom", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChybaPrerusenieUzivatelom", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[T_ZvarackyZaznamy] ([CisloImportu], [StartovaciCas], [CasZvara"& _ 
                "nia], [RealnyPrud], [RealneNapatie], [RealnyVykon], [RealnaEnergia], [OdberPrudu"& _ 
                "], [SilaMotora], [DruhZaznamu], [RealnaRychlostPosuvu], [VyrobenyDielec], [Praco"& _ 
                "vnik], [Zvaracka], [Zapnutie], [Vypnutie], [PocetChyb16711], [PocetChyb16712], ["& _ 
                "PocetChyb99999], [PocetChyb11124], [PocetChyb11216], [PocetChyb382], [DobaChoduS"& _ 
                "troja], [VypnutieNormal], [VypnutieChyba], [DobaVChybe], [DobaVUdrzbe], [ChybaPr"& _ 
                "erusenieUzivatelom]) VALUES (@CisloImportu, @StartovaciCas, @CasZvarania, @Realn"& _ 
                "yPrud, @RealneNapatie, @RealnyVykon, @RealnaEnergia, @OdberPrudu, @SilaMotora, @D"& _ 
                "ruhZaznamu, @RealnaRychlostPosuvu, @VyrobenyDielec, @Pracovnik, @Zvaracka, @Zapn"& _ 
                "utie, @Vypnutie, @PocetChyb16711, @PocetChyb16712, @PocetChyb99999, @PocetChyb11"& _ 
                "124, @PocetChyb11216, @PocetChyb382, @DobaChoduStroja, @VypnutieNormal, @Vypnuti"& _ 
                "eChyba, @DobaVChybe, @DobaVUdrzbe, @ChybaPrerusenieUzivatelom);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Kod, CisloImportu, StartovaciCas, CasZvarania"& _ 
                ", RealnyPrud, RealneNapatie, RealnyVykon, RealnaEnergia, OdberPrudu, SilaMotora,"& _ 
                " DruhZaznamu, RealnaRychlostPosuvu, VyrobenyDielec, Pracovnik, Zvaracka, Zapnuti"& _ 
                "e, Vypnutie, PocetChyb16711, PocetChyb16712, PocetChyb99999, PocetChyb11124, Poc"& _ 
                "etChyb11216, PocetChyb382, DobaChoduStroja, VypnutieNormal, VypnutieChyba, DobaV"& _ 
                "Chybe, DobaVUdrzbe, ChybaPrerusenieUzivatelom FROM T_ZvarackyZaznamy WHERE (Kod "& _ 
                "= SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CisloImportu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CisloImportu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartovaciCas", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartovaciCas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CasZvarania", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CasZvarania", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealnyPrud", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnyPrud", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealneNapatie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealneNapatie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealnyVykon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnyVykon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealnaEnergia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnaEnergia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OdberPrudu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OdberPrudu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SilaMotora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "SilaMotora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DruhZaznamu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DruhZaznamu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealnaRychlostPosuvu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnaRychlostPosuvu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VyrobenyDielec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VyrobenyDielec", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pracovnik", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pracovnik", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zvaracka", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zvaracka", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zapnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zapnutie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vypnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vypnutie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb16711", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16711", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb16712", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16712", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb99999", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb99999", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb11124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11124", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb11216", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11216", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb382", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb382", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DobaChoduStroja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "DobaChoduStroja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VypnutieNormal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieNormal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VypnutieChyba", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieChyba", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DobaVChybe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DobaVChybe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DobaVUdrzbe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DobaVUdrzbe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChybaPrerusenieUzivatelom", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChybaPrerusenieUzivatelom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[T_ZvarackyZaznamy] SET [CisloImportu] = @CisloImportu, [StartovaciC"& _ 
                "as] = @StartovaciCas, [CasZvarania] = @CasZvarania, [RealnyPrud] = @RealnyPrud, "& _ 
                "[RealneNapatie] = @RealneNapatie, [RealnyVykon] = @RealnyVykon, [RealnaEnergia] ="& _ 
                " @RealnaEnergia, [OdberPrudu] = @OdberPrudu, [SilaMotora] = @SilaMotora, [DruhZa"& _ 
                "znamu] = @DruhZaznamu, [RealnaRychlostPosuvu] = @RealnaRychlostPosuvu, [Vyrobeny"& _ 
                "Dielec] = @VyrobenyDielec, [Pracovnik] = @Pracovnik, [Zvaracka] = @Zvaracka, [Za"& _ 
                "pnutie] = @Zapnutie, [Vypnutie] = @Vypnutie, [PocetChyb16711] = @PocetChyb16711,"& _ 
                " [PocetChyb16712] = @PocetChyb16712, [PocetChyb99999] = @PocetChyb99999, [PocetC"& _ 
                "hyb11124] = @PocetChyb11124, [PocetChyb11216] = @PocetChyb11216, [PocetChyb382] "& _ 
                "= @PocetChyb382, [DobaChoduStroja] = @DobaChoduStroja, [VypnutieNormal] = @Vypnu"& _ 
                "tieNormal, [VypnutieChyba] = @VypnutieChyba, [DobaVChybe] = @DobaVChybe, [DobaVUd"& _ 
                "rzbe] = @DobaVUdrzbe, [ChybaPrerusenieUzivatelom] = @ChybaPrerusenieUzivatelom W"& _ 
                "HERE (([Kod] = @Original_Kod) AND ((@IsNull_CisloImportu = 1 AND [CisloImportu] "& _ 
                "IS NULL) OR ([CisloImportu] = @Original_CisloImportu)) AND ((@IsNull_StartovaciC"& _ 
                "as = 1 AND [StartovaciCas] IS NULL) OR ([StartovaciCas] = @Original_StartovaciCa"& _ 
                "s)) AND ((@IsNull_CasZvarania = 1 AND [CasZvarania] IS NULL) OR ([CasZvarania] = "& _ 
                "@Original_CasZvarania)) AND ((@IsNull_RealnyPrud = 1 AND [RealnyPrud] IS NULL) O"& _ 
                "R ([RealnyPrud] = @Original_RealnyPrud)) AND ((@IsNull_RealneNapatie = 1 AND [Re"& _ 
                "alneNapatie] IS NULL) OR ([RealneNapatie] = @Original_RealneNapatie)) AND ((@IsN"& _ 
                "ull_RealnyVykon = 1 AND [RealnyVykon] IS NULL) OR ([RealnyVykon] = @Original_Rea"& _ 
                "lnyVykon)) AND ((@IsNull_RealnaEnergia = 1 AND [RealnaEnergia] IS NULL) OR ([Rea"& _ 
                "lnaEnergia] = @Original_RealnaEnergia)) AND ((@IsNull_OdberPrudu = 1 AND [OdberP"& _ 
                "rudu] IS NULL) OR ([OdberPrudu] = @Original_OdberPrudu)) AND ((@IsNull_SilaMotor"& _ 
                "a = 1 AND [SilaMotora] IS NULL) OR ([SilaMotora] = @Original_SilaMotora)) AND (("& _ 
                "@IsNull_DruhZaznamu = 1 AND [DruhZaznamu] IS NULL) OR ([DruhZaznamu] = @Original"& _ 
                "_DruhZaznamu)) AND ((@IsNull_RealnaRychlostPosuvu = 1 AND [RealnaRychlostPosuvu]"& _ 
                " IS NULL) OR ([RealnaRychlostPosuvu] = @Original_RealnaRychlostPosuvu)) AND ((@I"& _ 
                "sNull_VyrobenyDielec = 1 AND [VyrobenyDielec] IS NULL) OR ([VyrobenyDielec] = @O"& _ 
                "riginal_VyrobenyDielec)) AND ((@IsNull_Pracovnik = 1 AND [Pracovnik] IS NULL) OR"& _ 
                " ([Pracovnik] = @Original_Pracovnik)) AND ((@IsNull_Zvaracka = 1 AND [Zvaracka] "& _ 
                "IS NULL) OR ([Zvaracka] = @Original_Zvaracka)) AND ((@IsNull_Zapnutie = 1 AND [Z"& _ 
                "apnutie] IS NULL) OR ([Zapnutie] = @Original_Zapnutie)) AND ((@IsNull_Vypnutie ="& _ 
                " 1 AND [Vypnutie] IS NULL) OR ([Vypnutie] = @Original_Vypnutie)) AND ((@IsNull_P"& _ 
                "ocetChyb16711 = 1 AND [PocetChyb16711] IS NULL) OR ([PocetChyb16711] = @Original"& _ 
                "_PocetChyb16711)) AND ((@IsNull_PocetChyb16712 = 1 AND [PocetChyb16712] IS NULL)"& _ 
                " OR ([PocetChyb16712] = @Original_PocetChyb16712)) AND ((@IsNull_PocetChyb99999 "& _ 
                "= 1 AND [PocetChyb99999] IS NULL) OR ([PocetChyb99999] = @Original_PocetChyb9999"& _ 
                "9)) AND ((@IsNull_PocetChyb11124 = 1 AND [PocetChyb11124] IS NULL) OR ([PocetChy"& _ 
                "b11124] = @Original_PocetChyb11124)) AND ((@IsNull_PocetChyb11216 = 1 AND [Pocet"& _ 
                "Chyb11216] IS NULL) OR ([PocetChyb11216] = @Original_PocetChyb11216)) AND ((@IsN"& _ 
                "ull_PocetChyb382 = 1 AND [PocetChyb382] IS NULL) OR ([PocetChyb382] = @Original_"& _ 
                "PocetChyb382)) AND ((@IsNull_DobaChoduStroja = 1 AND [DobaChoduStroja] IS NULL) "& _ 
                "OR ([DobaChoduStroja] = @Original_DobaChoduStroja)) AND ((@IsNull_VypnutieNormal"& _ 
                " = 1 AND [VypnutieNormal] IS NULL) OR ([VypnutieNormal] = @Original_VypnutieNorm"& _ 
                "al)) AND ((@IsNull_VypnutieChyba = 1 AND [VypnutieChyba] IS NULL) OR ([VypnutieC"& _ 
                "hyba] = @Original_VypnutieChyba)) AND ((@IsNull_DobaVChybe = 1 AND [DobaVChybe] "& _ 
                "IS NULL) OR ([DobaVChybe] = @Original_DobaVChybe)) AND ((@IsNull_DobaVUdrzbe = 1"& _ 
                " AND [DobaVUdrzbe] IS NULL) OR ([DobaVUdrzbe] = @Original_DobaVUdrzbe)) AND ((@I"& _ 
                "sNull_ChybaPrerusenieUzivatelom = 1 AND [ChybaPrerusenieUzivatelom] IS NULL) OR "& _ 
                "([ChybaPrerusenieUzivatelom] = @Original_ChybaPrerusenieUzivatelom)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Kod, C"& _ 
                "isloImportu, StartovaciCas, CasZvarania, RealnyPrud, RealneNapatie, RealnyVykon,"& _ 
                " RealnaEnergia, OdberPrudu, SilaMotora, DruhZaznamu, RealnaRychlostPosuvu, Vyrob"& _ 
                "enyDielec, Pracovnik, Zvaracka, Zapnutie, Vypnutie, PocetChyb16711, PocetChyb167"& _ 
                "12, PocetChyb99999, PocetChyb11124, PocetChyb11216, PocetChyb382, DobaChoduStroj"& _ 
                "a, VypnutieNormal, VypnutieChyba, DobaVChybe, DobaVUdrzbe, ChybaPrerusenieUzivat"& _ 
                "elom FROM T_ZvarackyZaznamy WHERE (Kod = @Kod)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CisloImportu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CisloImportu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartovaciCas", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartovaciCas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CasZvarania", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CasZvarania", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealnyPrud", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnyPrud", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealneNapatie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealneNapatie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealnyVykon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnyVykon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealnaEnergia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnaEnergia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OdberPrudu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OdberPrudu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SilaMotora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "SilaMotora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DruhZaznamu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DruhZaznamu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RealnaRychlostPosuvu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnaRychlostPosuvu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VyrobenyDielec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VyrobenyDielec", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pracovnik", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pracovnik", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zvaracka", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zvaracka", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zapnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zapnutie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vypnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vypnutie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb16711", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16711", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb16712", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16712", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb99999", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb99999", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb11124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11124", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb11216", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11216", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PocetChyb382", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb382", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DobaChoduStroja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "DobaChoduStroja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VypnutieNormal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieNormal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VypnutieChyba", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieChyba", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DobaVChybe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DobaVChybe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DobaVUdrzbe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DobaVUdrzbe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChybaPrerusenieUzivatelom", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChybaPrerusenieUzivatelom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Kod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Kod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CisloImportu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CisloImportu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CisloImportu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CisloImportu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StartovaciCas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartovaciCas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartovaciCas", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartovaciCas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CasZvarania", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CasZvarania", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CasZvarania", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CasZvarania", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealnyPrud", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealnyPrud", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealnyPrud", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnyPrud", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealneNapatie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealneNapatie", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealneNapatie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealneNapatie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealnyVykon", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealnyVykon", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealnyVykon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnyVykon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealnaEnergia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealnaEnergia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealnaEnergia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnaEnergia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OdberPrudu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OdberPrudu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OdberPrudu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OdberPrudu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SilaMotora", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SilaMotora", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SilaMotora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "SilaMotora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DruhZaznamu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DruhZaznamu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DruhZaznamu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DruhZaznamu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RealnaRychlostPosuvu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RealnaRychlostPosuvu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RealnaRychlostPosuvu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "RealnaRychlostPosuvu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VyrobenyDielec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VyrobenyDielec", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VyrobenyDielec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VyrobenyDielec", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Pracovnik", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pracovnik", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pracovnik", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pracovnik", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Zvaracka", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zvaracka", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Zvaracka", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zvaracka", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Zapnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zapnutie", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Zapnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zapnutie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Vypnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vypnutie", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vypnutie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vypnutie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb16711", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16711", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb16711", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16711", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb16712", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16712", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb16712", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb16712", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb99999", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb99999", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb99999", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb99999", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb11124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11124", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb11124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11124", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb11216", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11216", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb11216", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb11216", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PocetChyb382", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb382", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PocetChyb382", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PocetChyb382", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DobaChoduStroja", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DobaChoduStroja", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DobaChoduStroja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "DobaChoduStroja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VypnutieNormal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieNormal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VypnutieNormal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieNormal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VypnutieChyba", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieChyba", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VypnutieChyba", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VypnutieChyba", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DobaVChybe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DobaVChybe", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DobaVChybe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DobaVChybe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DobaVUdrzbe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DobaVUdrzbe", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DobaVUdrzbe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DobaVUdrzbe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChybaPrerusenieUzivatelom", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChybaPrerusenieUzivatelom", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChybaPrerusenieUzivatelom", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChybaPrerusenieUzivatelom", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kod", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Kod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.ObdeBex.My.MySettings.Default.ObdeBexConnectionStringTPV
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Kod, CisloImportu, StartovaciCas, CasZvarania, RealnyPrud, RealneNapatie, "& _ 
                "RealnyVykon, RealnaEnergia, OdberPrudu, SilaMotora, DruhZaznamu, RealnaRychlostP"& _ 
                "osuvu, VyrobenyDielec, Pracovnik, Zvaracka, Zapnutie, Vypnutie, PocetChyb16711, "& _ 
                "PocetChyb16712, PocetChyb99999, PocetChyb11124, PocetChyb11216, PocetChyb382, Dob"& _ 
                "aChoduStroja, VypnutieNormal, VypnutieChyba, DobaVChybe, DobaVUdrzbe, ChybaPrerus"& _ 
                "enieUzivatelom FROM dbo.T_ZvarackyZaznamy"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As SQLDataDS.T_ZvarackyZaznamyDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As SQLDataDS.T_ZvarackyZaznamyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As SQLDataDS.T_ZvarackyZaznamyDataTable = New SQLDataDS.T_ZvarackyZaznamyDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As SQLDataDS.T_ZvarackyZaznamyDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As SQLDataDS) As Integer
            Return Me.Adapter.Update(dataSet, "T_ZvarackyZaznamy")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Kod As Integer, ByVal Original_CisloImportu As Global.System.Nullable(Of Integer), ByVal Original_StartovaciCas As Global.System.Nullable(Of Date), ByVal Original_CasZvarania As Global.System.Nullable(Of Decimal), ByVal Original_RealnyPrud As Global.System.Nullable(Of Decimal), ByVal Original_RealneNapatie As Global.System.Nullable(Of Decimal), ByVal Original_RealnyVykon As Global.System.Nullable(Of Decimal), ByVal Original_RealnaEnergia As Global.System.Nullable(Of Decimal), ByVal Original_OdberPrudu As Global.System.Nullable(Of Decimal), ByVal Original_SilaMotora As Global.System.Nullable(Of Decimal), ByVal Original_DruhZaznamu As String, ByVal Original_RealnaRychlostPosuvu As Global.System.Nullable(Of Decimal), ByVal Original_VyrobenyDielec As Global.System.Nullable(Of Integer), ByVal Original_Pracovnik As String, ByVal Original_Zvaracka As String, ByVal Original_Zapnutie As Global.System.Nullable(Of Integer), ByVal Original_Vypnutie As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb16711 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb16712 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb99999 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb11124 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb11216 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb382 As Global.System.Nullable(Of Integer), ByVal Original_DobaChoduStroja As Global.System.Nullable(Of Decimal), ByVal Original_VypnutieNormal As Global.System.Nullable(Of Integer), ByVal Original_VypnutieChyba As Global.System.Nullable(Of Integer), ByVal Original_DobaVChybe As Global.System.Nullable(Of Decimal), ByVal Original_DobaVUdrzbe As Global.System.Nullable(Of Decimal), ByVal Original_ChybaPrerusenieUzivatelom As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Kod,Integer)
            If (Original_CisloImportu.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CisloImportu.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_StartovaciCas.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_StartovaciCas.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_CasZvarania.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CasZvarania.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_RealnyPrud.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_RealnyPrud.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_RealneNapatie.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_RealneNapatie.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_RealnyVykon.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_RealnyVykon.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_RealnaEnergia.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_RealnaEnergia.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_OdberPrudu.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_OdberPrudu.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_SilaMotora.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_SilaMotora.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_DruhZaznamu Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_DruhZaznamu,String)
            End If
            If (Original_RealnaRychlostPosuvu.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_RealnaRychlostPosuvu.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_VyrobenyDielec.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_VyrobenyDielec.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_Pracovnik Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Pracovnik,String)
            End If
            If (Original_Zvaracka Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Zvaracka,String)
            End If
            If (Original_Zapnutie.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Zapnutie.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_Vypnutie.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Vypnutie.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb16711.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_PocetChyb16711.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb16712.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_PocetChyb16712.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb99999.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_PocetChyb99999.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb11124.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_PocetChyb11124.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb11216.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_PocetChyb11216.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb382.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_PocetChyb382.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_DobaChoduStroja.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_DobaChoduStroja.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_VypnutieNormal.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_VypnutieNormal.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_VypnutieChyba.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_VypnutieChyba.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_DobaVChybe.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_DobaVChybe.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_DobaVUdrzbe.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_DobaVUdrzbe.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_ChybaPrerusenieUzivatelom.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_ChybaPrerusenieUzivatelom.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CisloImportu As Global.System.Nullable(Of Integer), ByVal StartovaciCas As Global.System.Nullable(Of Date), ByVal CasZvarania As Global.System.Nullable(Of Decimal), ByVal RealnyPrud As Global.System.Nullable(Of Decimal), ByVal RealneNapatie As Global.System.Nullable(Of Decimal), ByVal RealnyVykon As Global.System.Nullable(Of Decimal), ByVal RealnaEnergia As Global.System.Nullable(Of Decimal), ByVal OdberPrudu As Global.System.Nullable(Of Decimal), ByVal SilaMotora As Global.System.Nullable(Of Decimal), ByVal DruhZaznamu As String, ByVal RealnaRychlostPosuvu As Global.System.Nullable(Of Decimal), ByVal VyrobenyDielec As Global.System.Nullable(Of Integer), ByVal Pracovnik As String, ByVal Zvaracka As String, ByVal Zapnutie As Global.System.Nullable(Of Integer), ByVal Vypnutie As Global.System.Nullable(Of Integer), ByVal PocetChyb16711 As Global.System.Nullable(Of Integer), ByVal PocetChyb16712 As Global.System.Nullable(Of Integer), ByVal PocetChyb99999 As Global.System.Nullable(Of Integer), ByVal PocetChyb11124 As Global.System.Nullable(Of Integer), ByVal PocetChyb11216 As Global.System.Nullable(Of Integer), ByVal PocetChyb382 As Global.System.Nullable(Of Integer), ByVal DobaChoduStroja As Global.System.Nullable(Of Decimal), ByVal VypnutieNormal As Global.System.Nullable(Of Integer), ByVal VypnutieChyba As Global.System.Nullable(Of Integer), ByVal DobaVChybe As Global.System.Nullable(Of Decimal), ByVal DobaVUdrzbe As Global.System.Nullable(Of Decimal), ByVal ChybaPrerusenieUzivatelom As Global.System.Nullable(Of Integer)) As Integer
            If (CisloImportu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CisloImportu.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (StartovaciCas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(StartovaciCas.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CasZvarania.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CasZvarania.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (RealnyPrud.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(RealnyPrud.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (RealneNapatie.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(RealneNapatie.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (RealnyVykon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(RealnyVykon.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (RealnaEnergia.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(RealnaEnergia.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OdberPrudu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(OdberPrudu.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SilaMotora.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SilaMotora.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DruhZaznamu Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DruhZaznamu,String)
            End If
            If (RealnaRychlostPosuvu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(RealnaRychlostPosuvu.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (VyrobenyDielec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(VyrobenyDielec.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Pracovnik Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Pracovnik,String)
            End If
            If (Zvaracka Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Zvaracka,String)
            End If
            If (Zapnutie.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Zapnutie.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Vypnutie.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Vypnutie.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb16711.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(PocetChyb16711.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb16712.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(PocetChyb16712.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb99999.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(PocetChyb99999.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb11124.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PocetChyb11124.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb11216.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PocetChyb11216.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb382.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PocetChyb382.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DobaChoduStroja.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DobaChoduStroja.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (VypnutieNormal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(VypnutieNormal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (VypnutieChyba.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(VypnutieChyba.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DobaVChybe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DobaVChybe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DobaVUdrzbe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DobaVUdrzbe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ChybaPrerusenieUzivatelom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ChybaPrerusenieUzivatelom.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CisloImportu As Global.System.Nullable(Of Integer), ByVal StartovaciCas As Global.System.Nullable(Of Date), ByVal CasZvarania As Global.System.Nullable(Of Decimal), ByVal RealnyPrud As Global.System.Nullable(Of Decimal), ByVal RealneNapatie As Global.System.Nullable(Of Decimal), ByVal RealnyVykon As Global.System.Nullable(Of Decimal), ByVal RealnaEnergia As Global.System.Nullable(Of Decimal), ByVal OdberPrudu As Global.System.Nullable(Of Decimal), ByVal SilaMotora As Global.System.Nullable(Of Decimal), ByVal DruhZaznamu As String, ByVal RealnaRychlostPosuvu As Global.System.Nullable(Of Decimal), ByVal VyrobenyDielec As Global.System.Nullable(Of Integer), ByVal Pracovnik As String, ByVal Zvaracka As String, ByVal Zapnutie As Global.System.Nullable(Of Integer), ByVal Vypnutie As Global.System.Nullable(Of Integer), ByVal PocetChyb16711 As Global.System.Nullable(Of Integer), ByVal PocetChyb16712 As Global.System.Nullable(Of Integer), ByVal PocetChyb99999 As Global.System.Nullable(Of Integer), ByVal PocetChyb11124 As Global.System.Nullable(Of Integer), ByVal PocetChyb11216 As Global.System.Nullable(Of Integer), ByVal PocetChyb382 As Global.System.Nullable(Of Integer), ByVal DobaChoduStroja As Global.System.Nullable(Of Decimal), ByVal VypnutieNormal As Global.System.Nullable(Of Integer), ByVal VypnutieChyba As Global.System.Nullable(Of Integer), ByVal DobaVChybe As Global.System.Nullable(Of Decimal), ByVal DobaVUdrzbe As Global.System.Nullable(Of Decimal), ByVal ChybaPrerusenieUzivatelom As Global.System.Nullable(Of Integer), ByVal Original_Kod As Integer, ByVal Original_CisloImportu As Global.System.Nullable(Of Integer), ByVal Original_StartovaciCas As Global.System.Nullable(Of Date), ByVal Original_CasZvarania As Global.System.Nullable(Of Decimal), ByVal Original_RealnyPrud As Global.System.Nullable(Of Decimal), ByVal Original_RealneNapatie As Global.System.Nullable(Of Decimal), ByVal Original_RealnyVykon As Global.System.Nullable(Of Decimal), ByVal Original_RealnaEnergia As Global.System.Nullable(Of Decimal), ByVal Original_OdberPrudu As Global.System.Nullable(Of Decimal), ByVal Original_SilaMotora As Global.System.Nullable(Of Decimal), ByVal Original_DruhZaznamu As String, ByVal Original_RealnaRychlostPosuvu As Global.System.Nullable(Of Decimal), ByVal Original_VyrobenyDielec As Global.System.Nullable(Of Integer), ByVal Original_Pracovnik As String, ByVal Original_Zvaracka As String, ByVal Original_Zapnutie As Global.System.Nullable(Of Integer), ByVal Original_Vypnutie As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb16711 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb16712 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb99999 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb11124 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb11216 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb382 As Global.System.Nullable(Of Integer), ByVal Original_DobaChoduStroja As Global.System.Nullable(Of Decimal), ByVal Original_VypnutieNormal As Global.System.Nullable(Of Integer), ByVal Original_VypnutieChyba As Global.System.Nullable(Of Integer), ByVal Original_DobaVChybe As Global.System.Nullable(Of Decimal), ByVal Original_DobaVUdrzbe As Global.System.Nullable(Of Decimal), ByVal Original_ChybaPrerusenieUzivatelom As Global.System.Nullable(Of Integer), ByVal Kod As Integer) As Integer
            If (CisloImportu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CisloImportu.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (StartovaciCas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(StartovaciCas.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CasZvarania.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CasZvarania.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (RealnyPrud.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RealnyPrud.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (RealneNapatie.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(RealneNapatie.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (RealnyVykon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(RealnyVykon.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (RealnaEnergia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(RealnaEnergia.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OdberPrudu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(OdberPrudu.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SilaMotora.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SilaMotora.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DruhZaznamu Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DruhZaznamu,String)
            End If
            If (RealnaRychlostPosuvu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(RealnaRychlostPosuvu.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (VyrobenyDielec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(VyrobenyDielec.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Pracovnik Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Pracovnik,String)
            End If
            If (Zvaracka Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Zvaracka,String)
            End If
            If (Zapnutie.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Zapnutie.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Vypnutie.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Vypnutie.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb16711.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(PocetChyb16711.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb16712.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(PocetChyb16712.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb99999.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(PocetChyb99999.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb11124.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PocetChyb11124.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb11216.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(PocetChyb11216.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (PocetChyb382.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PocetChyb382.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DobaChoduStroja.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DobaChoduStroja.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (VypnutieNormal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(VypnutieNormal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (VypnutieChyba.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(VypnutieChyba.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DobaVChybe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DobaVChybe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DobaVUdrzbe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DobaVUdrzbe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ChybaPrerusenieUzivatelom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ChybaPrerusenieUzivatelom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Kod,Integer)
            If (Original_CisloImportu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_CisloImportu.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_StartovaciCas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_StartovaciCas.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_CasZvarania.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_CasZvarania.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_RealnyPrud.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_RealnyPrud.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_RealneNapatie.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_RealneNapatie.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_RealnyVykon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_RealnyVykon.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_RealnaEnergia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_RealnaEnergia.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_OdberPrudu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_OdberPrudu.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_SilaMotora.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_SilaMotora.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_DruhZaznamu Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_DruhZaznamu,String)
            End If
            If (Original_RealnaRychlostPosuvu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_RealnaRychlostPosuvu.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_VyrobenyDielec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_VyrobenyDielec.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_Pracovnik Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Pracovnik,String)
            End If
            If (Original_Zvaracka Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Zvaracka,String)
            End If
            If (Original_Zapnutie.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Zapnutie.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_Vypnutie.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Vypnutie.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb16711.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_PocetChyb16711.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb16712.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_PocetChyb16712.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb99999.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_PocetChyb99999.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb11124.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_PocetChyb11124.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb11216.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_PocetChyb11216.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_PocetChyb382.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_PocetChyb382.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_DobaChoduStroja.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_DobaChoduStroja.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_VypnutieNormal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_VypnutieNormal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_VypnutieChyba.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_VypnutieChyba.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_DobaVChybe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_DobaVChybe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_DobaVUdrzbe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_DobaVUdrzbe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_ChybaPrerusenieUzivatelom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_ChybaPrerusenieUzivatelom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Kod,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CisloImportu As Global.System.Nullable(Of Integer), ByVal StartovaciCas As Global.System.Nullable(Of Date), ByVal CasZvarania As Global.System.Nullable(Of Decimal), ByVal RealnyPrud As Global.System.Nullable(Of Decimal), ByVal RealneNapatie As Global.System.Nullable(Of Decimal), ByVal RealnyVykon As Global.System.Nullable(Of Decimal), ByVal RealnaEnergia As Global.System.Nullable(Of Decimal), ByVal OdberPrudu As Global.System.Nullable(Of Decimal), ByVal SilaMotora As Global.System.Nullable(Of Decimal), ByVal DruhZaznamu As String, ByVal RealnaRychlostPosuvu As Global.System.Nullable(Of Decimal), ByVal VyrobenyDielec As Global.System.Nullable(Of Integer), ByVal Pracovnik As String, ByVal Zvaracka As String, ByVal Zapnutie As Global.System.Nullable(Of Integer), ByVal Vypnutie As Global.System.Nullable(Of Integer), ByVal PocetChyb16711 As Global.System.Nullable(Of Integer), ByVal PocetChyb16712 As Global.System.Nullable(Of Integer), ByVal PocetChyb99999 As Global.System.Nullable(Of Integer), ByVal PocetChyb11124 As Global.System.Nullable(Of Integer), ByVal PocetChyb11216 As Global.System.Nullable(Of Integer), ByVal PocetChyb382 As Global.System.Nullable(Of Integer), ByVal DobaChoduStroja As Global.System.Nullable(Of Decimal), ByVal VypnutieNormal As Global.System.Nullable(Of Integer), ByVal VypnutieChyba As Global.System.Nullable(Of Integer), ByVal DobaVChybe As Global.System.Nullable(Of Decimal), ByVal DobaVUdrzbe As Global.System.Nullable(Of Decimal), ByVal ChybaPrerusenieUzivatelom As Global.System.Nullable(Of Integer), ByVal Original_Kod As Integer, ByVal Original_CisloImportu As Global.System.Nullable(Of Integer), ByVal Original_StartovaciCas As Global.System.Nullable(Of Date), ByVal Original_CasZvarania As Global.System.Nullable(Of Decimal), ByVal Original_RealnyPrud As Global.System.Nullable(Of Decimal), ByVal Original_RealneNapatie As Global.System.Nullable(Of Decimal), ByVal Original_RealnyVykon As Global.System.Nullable(Of Decimal), ByVal Original_RealnaEnergia As Global.System.Nullable(Of Decimal), ByVal Original_OdberPrudu As Global.System.Nullable(Of Decimal), ByVal Original_SilaMotora As Global.System.Nullable(Of Decimal), ByVal Original_DruhZaznamu As String, ByVal Original_RealnaRychlostPosuvu As Global.System.Nullable(Of Decimal), ByVal Original_VyrobenyDielec As Global.System.Nullable(Of Integer), ByVal Original_Pracovnik As String, ByVal Original_Zvaracka As String, ByVal Original_Zapnutie As Global.System.Nullable(Of Integer), ByVal Original_Vypnutie As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb16711 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb16712 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb99999 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb11124 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb11216 As Global.System.Nullable(Of Integer), ByVal Original_PocetChyb382 As Global.System.Nullable(Of Integer), ByVal Original_DobaChoduStroja As Global.System.Nullable(Of Decimal), ByVal Original_VypnutieNormal As Global.System.Nullable(Of Integer), ByVal Original_VypnutieChyba As Global.System.Nullable(Of Integer), ByVal Original_DobaVChybe As Global.System.Nullable(Of Decimal), ByVal Original_DobaVUdrzbe As Global.System.Nullable(Of Decimal), ByVal Original_ChybaPrerusenieUzivatelom As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(CisloImportu, StartovaciCas, CasZvarania, RealnyPrud, RealneNapatie, RealnyVykon, RealnaEnergia, OdberPrudu, SilaMotora, DruhZaznamu, RealnaRychlostPosuvu, VyrobenyDielec, Pracovnik, Zvaracka, Zapnutie, Vypnutie, PocetChyb16711, PocetChyb16712, PocetChyb99999, PocetChyb11124, PocetChyb11216, PocetChyb382, _
                    DobaChoduStroja, VypnutieNormal, VypnutieChyba, DobaVChybe, DobaVUdrzbe, ChybaPrerusenieUzivatelom, Original_Kod, Original_CisloImportu, Original_StartovaciCas, Original_CasZvarania, Original_RealnyPrud, Original_RealneNapatie, Original_RealnyVykon, Original_RealnaEnergia, Original_OdberPrudu, Original_SilaMotora, Original_DruhZaznamu, Original_RealnaRychlostPosuvu, Original_VyrobenyDielec, Original_Pracovnik, Original_Zvaracka, Original_Zapnutie, _
                    Original_Vypnutie, Original_PocetChyb16711, Original_PocetChyb16712, Original_PocetChyb99999, Original_PocetChyb11124, Original_PocetChyb11216, Original_PocetChyb382, Original_DobaChoduStroja, Original_VypnutieNormal, Original_VypnutieChyba, Original_DobaVChybe, Original_DobaVUdrzbe, Original_ChybaPrerusenieUzivatelom, Original_Kod)
        End Function
    End Class
    
End Namespace
