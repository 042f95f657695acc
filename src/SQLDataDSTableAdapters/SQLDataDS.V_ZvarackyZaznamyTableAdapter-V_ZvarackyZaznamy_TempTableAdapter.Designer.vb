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
	Public Class V_ZvarackyZaznamyTableAdapter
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
			Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "V_ZvarackyZaznamy"
			tableMapping.ColumnMappings.Add("Kod", "Kod")
			tableMapping.ColumnMappings.Add("CasZvarania", "CasZvarania")
			tableMapping.ColumnMappings.Add("StartovaciCas", "StartovaciCas")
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
			tableMapping.ColumnMappings.Add("rok", "rok")
			tableMapping.ColumnMappings.Add("mesiac", "mesiac")
			tableMapping.ColumnMappings.Add("den", "den")
			tableMapping.ColumnMappings.Add("Tyzden", "Tyzden")
			tableMapping.ColumnMappings.Add("datum", "datum")
			tableMapping.ColumnMappings.Add("Spotreba_kW_hod", "Spotreba_kW_hod")
			tableMapping.ColumnMappings.Add("PocetChyb16711", "PocetChyb16711")
			tableMapping.ColumnMappings.Add("PocetChyb16712", "PocetChyb16712")
			tableMapping.ColumnMappings.Add("CasZvaraniaMin", "CasZvaraniaMin")
			tableMapping.ColumnMappings.Add("CasZvaraniaHod", "CasZvaraniaHod")
			tableMapping.ColumnMappings.Add("PocetChyb99999", "PocetChyb99999")
			tableMapping.ColumnMappings.Add("DobaChoduStroja", "DobaChoduStroja")
			tableMapping.ColumnMappings.Add("DobaChoduStrojaMin", "DobaChoduStrojaMin")
			tableMapping.ColumnMappings.Add("DobaChoduStrojaHod", "DobaChoduStrojaHod")
			tableMapping.ColumnMappings.Add("VypnutieNormal", "VypnutieNormal")
			tableMapping.ColumnMappings.Add("VypnutieChyba", "VypnutieChyba")
			tableMapping.ColumnMappings.Add("PocetChyb11124", "PocetChyb11124")
			tableMapping.ColumnMappings.Add("PocetChyb11216", "PocetChyb11216")
			tableMapping.ColumnMappings.Add("PocetChyb382", "PocetChyb382")
			tableMapping.ColumnMappings.Add("DobaVChybe", "DobaVChybe")
			tableMapping.ColumnMappings.Add("DobaVUdrzbe", "DobaVUdrzbe")
			tableMapping.ColumnMappings.Add("DobaVChybeMin", "DobaVChybeMin")
			tableMapping.ColumnMappings.Add("DobaVChybeHod", "DobaVChybeHod")
			tableMapping.ColumnMappings.Add("DobaVUdrzbeMin", "DobaVUdrzbeMin")
			tableMapping.ColumnMappings.Add("DobaVUdrzbeHod", "DobaVUdrzbeHod")
			tableMapping.ColumnMappings.Add("ChybaPrerusenieUzivatelom", "ChybaPrerusenieUzivatelom")
			Me._adapter.TableMappings.Add(tableMapping)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitConnection()
			Me._connection = New Global.System.Data.SqlClient.SqlConnection()
			Me._connection.ConnectionString = Global.ObdeBex.My.MySettings.Default.ObdeBexConnectionStringTPV
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
			Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT Kod, CasZvarania, StartovaciCas, RealnyPrud, RealneNapatie, RealnyVykon, "& _ 
			"RealnaEnergia, OdberPrudu, SilaMotora, DruhZaznamu, RealnaRychlostPosuvu, Vyrob"& _ 
			"enyDielec, Pracovnik, Zvaracka, Zapnutie, Vypnutie, rok, mesiac, den, Tyzden, da"& _ 
			"tum, Spotreba_kW_hod, PocetChyb16711, PocetChyb16712, CasZvaraniaMin, CasZvaraniaH"& _ 
			"od, PocetChyb99999, DobaChoduStroja, DobaChoduStrojaMin, DobaChoduStrojaHod, Vypn"& _ 
			"utieNormal, VypnutieChyba, PocetChyb11124, PocetChyb11216, PocetChyb382, DobaVChyb"& _ 
			"e, DobaVUdrzbe, DobaVChybeMin, DobaVChybeHod, DobaVUdrzbeMin, DobaVUdrzbeHod, Chy"& _ 
			"baPrerusenieUzivatelom FROM dbo.V_ZvarackyZaznamy"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As SQLDataDS.V_ZvarackyZaznamyDataTable) As Integer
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
		Public Overloads Overridable Function GetData() As SQLDataDS.V_ZvarackyZaznamyDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As SQLDataDS.V_ZvarackyZaznamyDataTable = New SQLDataDS.V_ZvarackyZaznamyDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
	End Class
	
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
	    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class V_ZvarackyZaznamy_TempTableAdapter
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
			Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "V_ZvarackyZaznamy_Temp"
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
			tableMapping.ColumnMappings.Add("RowNum", "RowNum")
			Me._adapter.TableMappings.Add(tableMapping)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitConnection()
			Me._connection = New Global.System.Data.SqlClient.SqlConnection()
			Me._connection.ConnectionString = Global.ObdeBex.My.MySettings.Default.ObdeBexConnectionStringTPV
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
			Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT Kod, CisloImportu, StartovaciCas, CasZvarania, RealnyPrud, RealneNapatie,"& _ 
			" RealnyVykon, RealnaEnergia, OdberPrudu, SilaMotora, DruhZaznamu, RealnaRychlost"& _ 
			"Posuvu, VyrobenyDielec, Pracovnik, Zvaracka, Zapnutie, Vypnutie, PocetChyb16711, "& _ 
			"PocetChyb16712, PocetChyb99999, PocetChyb11124, PocetChyb11216, PocetChyb382, DobaC"& _ 
			"hoduStroja, VypnutieNormal, VypnutieChyba, DobaVChybe, DobaVUdrzbe, ChybaPrerusen"& _ 
			"ieUzivatelom, RowNum FROM dbo.V_ZvarackyZaznamy_Temp"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As SQLDataDS.V_ZvarackyZaznamy_TempDataTable) As Integer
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
		Public Overloads Overridable Function GetData() As SQLDataDS.V_ZvarackyZaznamy_TempDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As SQLDataDS.V_ZvarackyZaznamy_TempDataTable = New SQLDataDS.V_ZvarackyZaznamy_TempDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
	End Class
	
End Namespace
