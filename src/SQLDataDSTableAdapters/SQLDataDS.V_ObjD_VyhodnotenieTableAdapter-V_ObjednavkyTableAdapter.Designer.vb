Option Strict Off
Option Explicit On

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
    Public Class V_ObjD_VyhodnotenieTableAdapter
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
            tableMapping.DataSetTable = "V_ObjD_Vyhodnotenie"
            tableMapping.ColumnMappings.Add("CisloZak", "CisloZak")
            tableMapping.ColumnMappings.Add("Cislo", "Cislo")
            tableMapping.ColumnMappings.Add("SText", "SText")
            tableMapping.ColumnMappings.Add("Datum", "Datum")
            tableMapping.ColumnMappings.Add("DatOd", "DatOd")
            tableMapping.ColumnMappings.Add("DatDo", "DatDo")
            tableMapping.ColumnMappings.Add("DatDod", "DatDod")
            tableMapping.ColumnMappings.Add("RefAD", "RefAD")
            tableMapping.ColumnMappings.Add("Firma", "Firma")
            tableMapping.ColumnMappings.Add("Pdoklad", "Pdoklad")
            tableMapping.ColumnMappings.Add("Pozn", "Pozn")
            tableMapping.ColumnMappings.Add("Pozn2", "Pozn2")
            tableMapping.ColumnMappings.Add("CisloZakTPV", "CisloZakTPV")
            tableMapping.ColumnMappings.Add("ZakOdkial", "ZakOdkial")
            tableMapping.ColumnMappings.Add("ZakazkaOdkial", "ZakazkaOdkial")
            tableMapping.ColumnMappings.Add("OjbDAga", "OjbDAga")
            tableMapping.ColumnMappings.Add("ObjVnaAGA", "ObjVnaAGA")
            tableMapping.ColumnMappings.Add("Spol", "Spol")
            tableMapping.ColumnMappings.Add("SpolCelyNazov", "SpolCelyNazov")
            tableMapping.ColumnMappings.Add("SpolSkratka", "SpolSkratka")
            tableMapping.ColumnMappings.Add("Mesiac", "Mesiac")
            tableMapping.ColumnMappings.Add("Rok", "Rok")
            tableMapping.ColumnMappings.Add("Pocet", "Pocet")
            tableMapping.ColumnMappings.Add("DatumRokQ", "DatumRokQ")
            tableMapping.ColumnMappings.Add("DatumRokTyzd", "DatumRokTyzd")
            tableMapping.ColumnMappings.Add("DatumRok", "DatumRok")
            tableMapping.ColumnMappings.Add("DatumRokMes", "DatumRokMes")
            tableMapping.ColumnMappings.Add("SpoluBezDPH", "SpoluBezDPH")
            tableMapping.ColumnMappings.Add("SpoluDph", "SpoluDph")
            tableMapping.ColumnMappings.Add("SpoluSDph", "SpoluSDph")
            tableMapping.ColumnMappings.Add("DruhObjDPopis", "DruhObjDPopis")
            tableMapping.ColumnMappings.Add("DruhPopis", "DruhPopis")
            tableMapping.ColumnMappings.Add("DruhObj", "DruhObj")
            tableMapping.ColumnMappings.Add("TypObj", "TypObj")
            tableMapping.ColumnMappings.Add("RelTPObj", "RelTPObj")
            tableMapping.ColumnMappings.Add("DatStorn", "DatStorn")
            tableMapping.ColumnMappings.Add("DatSave", "DatSave")
            tableMapping.ColumnMappings.Add("BDodano", "BDodano")
            tableMapping.ColumnMappings.Add("Vyrizeno", "Vyrizeno")
            tableMapping.ColumnMappings.Add("KcDPH3", "KcDPH3")
            tableMapping.ColumnMappings.Add("Kc3", "Kc3")
            tableMapping.ColumnMappings.Add("KcDPH2", "KcDPH2")
            tableMapping.ColumnMappings.Add("Kc2", "Kc2")
            tableMapping.ColumnMappings.Add("KcDPH1", "KcDPH1")
            tableMapping.ColumnMappings.Add("Kc1", "Kc1")
            tableMapping.ColumnMappings.Add("Kc0", "Kc0")
            tableMapping.ColumnMappings.Add("SumaVydMat", "SumaVydMat")
            tableMapping.ColumnMappings.Add("SumaOper", "SumaOper")
            tableMapping.ColumnMappings.Add("FaSpoluBezDPH", "FaSpoluBezDPH")
            tableMapping.ColumnMappings.Add("DatDodFakt", "DatDodFakt")
            tableMapping.ColumnMappings.Add("VPrMJ", "VPrMJ")
            tableMapping.ColumnMappings.Add("VPrHMZ", "VPrHMZ")
            tableMapping.ColumnMappings.Add("HodinyOper", "HodinyOper")
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("KodObj", "KodObj")
            tableMapping.ColumnMappings.Add("SumPrijemky", "SumPrijemky")
            tableMapping.ColumnMappings.Add("RokPohoda", "RokPohoda")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ObdeBexConnectionStringTPV
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, Pdoklad"& _ 
                ", Pozn, Pozn2, CisloZakTPV, ZakOdkial, ZakazkaOdkial, OjbDAga, ObjVnaAGA, Spol,"& _ 
                " SpolCelyNazov, SpolSkratka, Mesiac, Rok, Pocet, DatumRokQ, DatumRokTyzd, DatumR"& _ 
                "ok, DatumRokMes, SpoluBezDPH, SpoluDph, SpoluSDph, DruhObjDPopis, DruhPopis, Dru"& _ 
                "hObj, TypObj, RelTPObj, DatStorn, DatSave, BDodano, Vyrizeno, KcDPH3, Kc3, KcDPH"& _ 
                "2, Kc2, KcDPH1, Kc1, Kc0, SumaVydMat, SumaOper, FaSpoluBezDPH, DatDodFakt, VPrMJ"& _ 
                ", VPrHMZ, HodinyOper, ID, KodObj, SumPrijemky, RokPohoda FROM dbo.V_ObjD_Vyhodn"& _ 
                "otenie"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As SQLDataDS.V_ObjD_VyhodnotenieDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As SQLDataDS.V_ObjD_VyhodnotenieDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As SQLDataDS.V_ObjD_VyhodnotenieDataTable = New SQLDataDS.V_ObjD_VyhodnotenieDataTable()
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
    Public Class V_ObjednavkyTableAdapter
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
            tableMapping.DataSetTable = "V_Objednavky"
            tableMapping.ColumnMappings.Add("CisloZak", "CisloZak")
            tableMapping.ColumnMappings.Add("Cislo", "Cislo")
            tableMapping.ColumnMappings.Add("SText", "SText")
            tableMapping.ColumnMappings.Add("Datum", "Datum")
            tableMapping.ColumnMappings.Add("DatOd", "DatOd")
            tableMapping.ColumnMappings.Add("DatDo", "DatDo")
            tableMapping.ColumnMappings.Add("DatDod", "DatDod")
            tableMapping.ColumnMappings.Add("RefAD", "RefAD")
            tableMapping.ColumnMappings.Add("Firma", "Firma")
            tableMapping.ColumnMappings.Add("Pdoklad", "Pdoklad")
            tableMapping.ColumnMappings.Add("Pozn", "Pozn")
            tableMapping.ColumnMappings.Add("Pozn2", "Pozn2")
            tableMapping.ColumnMappings.Add("Kc0", "Kc0")
            tableMapping.ColumnMappings.Add("Kc1", "Kc1")
            tableMapping.ColumnMappings.Add("KcDPH1", "KcDPH1")
            tableMapping.ColumnMappings.Add("Kc2", "Kc2")
            tableMapping.ColumnMappings.Add("KcDPH2", "KcDPH2")
            tableMapping.ColumnMappings.Add("Kc3", "Kc3")
            tableMapping.ColumnMappings.Add("KcDPH3", "KcDPH3")
            tableMapping.ColumnMappings.Add("Vyrizeno", "Vyrizeno")
            tableMapping.ColumnMappings.Add("BDodano", "BDodano")
            tableMapping.ColumnMappings.Add("DatSave", "DatSave")
            tableMapping.ColumnMappings.Add("DatStorn", "DatStorn")
            tableMapping.ColumnMappings.Add("RelTPObj", "RelTPObj")
            tableMapping.ColumnMappings.Add("TypObj", "TypObj")
            tableMapping.ColumnMappings.Add("DruhObj", "DruhObj")
            tableMapping.ColumnMappings.Add("DruhPopis", "DruhPopis")
            tableMapping.ColumnMappings.Add("DruhObjDPopis", "DruhObjDPopis")
            tableMapping.ColumnMappings.Add("SpoluSDph", "SpoluSDph")
            tableMapping.ColumnMappings.Add("SpoluDph", "SpoluDph")
            tableMapping.ColumnMappings.Add("SpoluBezDPH", "SpoluBezDPH")
            tableMapping.ColumnMappings.Add("DatumRokMes", "DatumRokMes")
            tableMapping.ColumnMappings.Add("DatumRok", "DatumRok")
            tableMapping.ColumnMappings.Add("DatumRokTyzd", "DatumRokTyzd")
            tableMapping.ColumnMappings.Add("DatumRokQ", "DatumRokQ")
            tableMapping.ColumnMappings.Add("Mesiac", "Mesiac")
            tableMapping.ColumnMappings.Add("Rok", "Rok")
            tableMapping.ColumnMappings.Add("Pocet", "Pocet")
            tableMapping.ColumnMappings.Add("SpolSkratka", "SpolSkratka")
            tableMapping.ColumnMappings.Add("SpolCelyNazov", "SpolCelyNazov")
            tableMapping.ColumnMappings.Add("Spol", "Spol")
            tableMapping.ColumnMappings.Add("ZakazkaOdkial", "ZakazkaOdkial")
            tableMapping.ColumnMappings.Add("ZakOdkial", "ZakOdkial")
            tableMapping.ColumnMappings.Add("VPrMJ", "VPrMJ")
            tableMapping.ColumnMappings.Add("VPrHMZ", "VPrHMZ")
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("KodObj", "KodObj")
            tableMapping.ColumnMappings.Add("RokPohoda", "RokPohoda")
            tableMapping.ColumnMappings.Add("CisloZakTPV", "CisloZakTPV")
            tableMapping.ColumnMappings.Add("OjbDAga", "OjbDAga")
            tableMapping.ColumnMappings.Add("ObjVnaAGA", "ObjVnaAGA")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ObdeBexConnectionStringTPV
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, Pdoklad"& _ 
                ", Pozn, Pozn2, Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, Dat"& _ 
                "Save, DatStorn, RelTPObj, TypObj, DruhObj, DruhPopis, DruhObjDPopis, SpoluSDph, "& _ 
                "SpoluDph, SpoluBezDPH, DatumRokMes, DatumRok, DatumRokTyzd, DatumRokQ, Mesiac, R"& _ 
                "ok, Pocet, SpolSkratka, SpolCelyNazov, Spol, ZakazkaOdkial, ZakOdkial, VPrMJ, VP"& _ 
                "rHMZ, ID, KodObj, RokPohoda, CisloZakTPV, OjbDAga, ObjVnaAGA FROM dbo.V_Objednav"& _ 
                "ky"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As SQLDataDS.V_ObjednavkyDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As SQLDataDS.V_ObjednavkyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As SQLDataDS.V_ObjednavkyDataTable = New SQLDataDS.V_ObjednavkyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
