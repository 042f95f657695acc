Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class nemecky_hovoriaceDataTable
        Inherits Global.System.Data.TypedTableBase(Of nemecky_hovoriaceRow)
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnMain_contact_owner As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnOpted_out As Global.System.Data.DataColumn
        
        Private columnOpted_out_phone As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnInvalid As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnStreet As Global.System.Data.DataColumn
        
        Private columnZIP As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnProvince As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnScore As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnLast_opt_in As Global.System.Data.DataColumn
        
        Private columnLast_opt_out As Global.System.Data.DataColumn
        
        Private columnExternal_ID As Global.System.Data.DataColumn
        
        Private columnCreated_on As Global.System.Data.DataColumn
        
        Private columnModified_on As Global.System.Data.DataColumn
        
        Private columnLast_visit As Global.System.Data.DataColumn
        
        Private columnOne_Message_Per_Week As Global.System.Data.DataColumn
        
        Private columnContact_ID As Global.System.Data.DataColumn
        
        Private columnOpted_in As Global.System.Data.DataColumn
        
        Private columnTags As Global.System.Data.DataColumn
        
        Private columnTags__score_ As Global.System.Data.DataColumn
        
        Private columnTags__created_on_ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "nemecky hovoriace"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Main_contact_ownerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_contact_owner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Opted_outColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpted_out
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Opted_out_phoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpted_out_phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvalidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvalid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_opt_inColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_opt_in
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_opt_outColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_opt_out
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property External_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternal_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Created_onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Modified_onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModified_on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_visitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_visit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property One_Message_Per_WeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOne_Message_Per_Week
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Contact_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Opted_inColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpted_in
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tags__score_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTags__score_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tags__created_on_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTags__created_on_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As nemecky_hovoriaceRow
            Get
                Return CType(Me.Rows(index),nemecky_hovoriaceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event nemecky_hovoriaceRowChanging As nemecky_hovoriaceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event nemecky_hovoriaceRowChanged As nemecky_hovoriaceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event nemecky_hovoriaceRowDeleting As nemecky_hovoriaceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event nemecky_hovoriaceRowDeleted As nemecky_hovoriaceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addnemecky_hovoriaceRow(ByVal row As nemecky_hovoriaceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addnemecky_hovoriaceRow( _
                    ByVal Email As String,  _
                    ByVal Main_contact_owner As String,  _
                    ByVal Name As String,  _
                    ByVal Fax As String,  _
                    ByVal State As String,  _
                    ByVal Opted_out As Boolean,  _
                    ByVal Opted_out_phone As Boolean,  _
                    ByVal Deleted As Boolean,  _
                    ByVal Invalid As Boolean,  _
                    ByVal Company As String,  _
                    ByVal Street As String,  _
                    ByVal ZIP As String,  _
                    ByVal City As String,  _
                    ByVal Province As String,  _
                    ByVal Country As String,  _
                    ByVal Score As String,  _
                    ByVal Birthday As String,  _
                    ByVal Phone As String,  _
                    ByVal Last_opt_in As String,  _
                    ByVal Last_opt_out As Date,  _
                    ByVal External_ID As String,  _
                    ByVal Created_on As Date,  _
                    ByVal Modified_on As Date,  _
                    ByVal Last_visit As String,  _
                    ByVal One_Message_Per_Week As String,  _
                    ByVal Contact_ID As String,  _
                    ByVal Opted_in As Boolean,  _
                    ByVal Tags As String,  _
                    ByVal Tags__score_ As String,  _
                    ByVal Tags__created_on_ As String) As nemecky_hovoriaceRow
            Dim rownemecky_hovoriaceRow As nemecky_hovoriaceRow = CType(Me.NewRow,nemecky_hovoriaceRow)
            Dim columnValuesArray() As Object = New Object() {Email, Main_contact_owner, Name, Fax, State, Opted_out, Opted_out_phone, Deleted, Invalid, Company, Street, ZIP, City, Province, Country, Score, Birthday, Phone, Last_opt_in, Last_opt_out, External_ID, Created_on, Modified_on, Last_visit, One_Message_Per_Week, Contact_ID, Opted_in, Tags, Tags__score_, Tags__created_on_}
            rownemecky_hovoriaceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rownemecky_hovoriaceRow)
            Return rownemecky_hovoriaceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As nemecky_hovoriaceDataTable = CType(MyBase.Clone,nemecky_hovoriaceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New nemecky_hovoriaceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnMain_contact_owner = MyBase.Columns("Main_contact_owner")
            Me.columnName = MyBase.Columns("Name")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnState = MyBase.Columns("State")
            Me.columnOpted_out = MyBase.Columns("Opted_out")
            Me.columnOpted_out_phone = MyBase.Columns("Opted_out_phone")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnInvalid = MyBase.Columns("Invalid")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnStreet = MyBase.Columns("Street")
            Me.columnZIP = MyBase.Columns("ZIP")
            Me.columnCity = MyBase.Columns("City")
            Me.columnProvince = MyBase.Columns("Province")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnLast_opt_in = MyBase.Columns("Last_opt_in")
            Me.columnLast_opt_out = MyBase.Columns("Last_opt_out")
            Me.columnExternal_ID = MyBase.Columns("External_ID")
            Me.columnCreated_on = MyBase.Columns("Created_on")
            Me.columnModified_on = MyBase.Columns("Modified_on")
            Me.columnLast_visit = MyBase.Columns("Last_visit")
            Me.columnOne_Message_Per_Week = MyBase.Columns("One_Message_Per_Week")
            Me.columnContact_ID = MyBase.Columns("Contact_ID")
            Me.columnOpted_in = MyBase.Columns("Opted_in")
            Me.columnTags = MyBase.Columns("Tags")
            Me.columnTags__score_ = MyBase.Columns("Tags__score_")
            Me.columnTags__created_on_ = MyBase.Columns("Tags__created_on_")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnMain_contact_owner = New Global.System.Data.DataColumn("Main_contact_owner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_contact_owner)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnOpted_out = New Global.System.Data.DataColumn("Opted_out", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpted_out)
            Me.columnOpted_out_phone = New Global.System.Data.DataColumn("Opted_out_phone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpted_out_phone)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnInvalid = New Global.System.Data.DataColumn("Invalid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalid)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnStreet = New Global.System.Data.DataColumn("Street", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreet)
            Me.columnZIP = New Global.System.Data.DataColumn("ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZIP)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnProvince = New Global.System.Data.DataColumn("Province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvince)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnScore = New Global.System.Data.DataColumn("Score", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnLast_opt_in = New Global.System.Data.DataColumn("Last_opt_in", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_opt_in)
            Me.columnLast_opt_out = New Global.System.Data.DataColumn("Last_opt_out", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_opt_out)
            Me.columnExternal_ID = New Global.System.Data.DataColumn("External_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternal_ID)
            Me.columnCreated_on = New Global.System.Data.DataColumn("Created_on", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_on)
            Me.columnModified_on = New Global.System.Data.DataColumn("Modified_on", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified_on)
            Me.columnLast_visit = New Global.System.Data.DataColumn("Last_visit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_visit)
            Me.columnOne_Message_Per_Week = New Global.System.Data.DataColumn("One_Message_Per_Week", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOne_Message_Per_Week)
            Me.columnContact_ID = New Global.System.Data.DataColumn("Contact_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_ID)
            Me.columnOpted_in = New Global.System.Data.DataColumn("Opted_in", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpted_in)
            Me.columnTags = New Global.System.Data.DataColumn("Tags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTags)
            Me.columnTags__score_ = New Global.System.Data.DataColumn("Tags__score_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTags__score_)
            Me.columnTags__created_on_ = New Global.System.Data.DataColumn("Tags__created_on_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTags__created_on_)
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 50
            Me.columnMain_contact_owner.AllowDBNull = false
            Me.columnMain_contact_owner.MaxLength = 50
            Me.columnName.MaxLength = 100
            Me.columnFax.MaxLength = 1
            Me.columnState.AllowDBNull = false
            Me.columnState.MaxLength = 50
            Me.columnOpted_out.AllowDBNull = false
            Me.columnOpted_out_phone.AllowDBNull = false
            Me.columnDeleted.AllowDBNull = false
            Me.columnInvalid.AllowDBNull = false
            Me.columnCompany.MaxLength = 100
            Me.columnStreet.MaxLength = 50
            Me.columnZIP.MaxLength = 50
            Me.columnCity.MaxLength = 50
            Me.columnProvince.MaxLength = 1
            Me.columnCountry.MaxLength = 50
            Me.columnScore.AllowDBNull = false
            Me.columnScore.MaxLength = 50
            Me.columnBirthday.MaxLength = 1
            Me.columnPhone.MaxLength = 50
            Me.columnLast_opt_in.MaxLength = 50
            Me.columnExternal_ID.MaxLength = 1
            Me.columnCreated_on.AllowDBNull = false
            Me.columnLast_visit.MaxLength = 50
            Me.columnOne_Message_Per_Week.AllowDBNull = false
            Me.columnOne_Message_Per_Week.MaxLength = 50
            Me.columnContact_ID.AllowDBNull = false
            Me.columnContact_ID.MaxLength = 50
            Me.columnOpted_in.AllowDBNull = false
            Me.columnTags.AllowDBNull = false
            Me.columnTags.MaxLength = 100
            Me.columnTags__score_.AllowDBNull = false
            Me.columnTags__score_.MaxLength = 150
            Me.columnTags__created_on_.AllowDBNull = false
            Me.columnTags__created_on_.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newnemecky_hovoriaceRow() As nemecky_hovoriaceRow
            Return CType(Me.NewRow,nemecky_hovoriaceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New nemecky_hovoriaceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(nemecky_hovoriaceRow)
        End Function
        
    End Class
    
End Class
