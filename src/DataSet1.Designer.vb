Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableDeskTop As DeskTopDataTable
    
    Private tableContractors As ContractorsDataTable
    
    Private tableContracts As ContractsDataTable
    
    Private tableCandidatesList2 As CandidatesList2DataTable
    
    Private tableAttachments As AttachmentsDataTable
    
    Private tableLogNotes As LogNotesDataTable
    
    Private tableLogItems2 As LogItems2DataTable
    
    Private tableCompanies As CompaniesDataTable
    
    Private tableDiaryEntries As DiaryEntriesDataTable
    
    Private tableKeySkills As KeySkillsDataTable
    
    Private tableDiaryTable As DiaryTableDataTable
    
    Private tableContacts As ContactsDataTable
    
    Private tableAddresses As AddressesDataTable
    
    Private tableVacancies As VacanciesDataTable
    
    Private tablePosition As PositionDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableSectors As SectorsDataTable
    
    Private tableLocations As LocationsDataTable
    
    Private tableCounty As CountyDataTable
    
    Private tableCountry As CountryDataTable
    
    Private tableContactType As ContactTypeDataTable
    
    Private tableTitles As TitlesDataTable
    
    Private tableClientStatus As ClientStatusDataTable
    
    Private tableVacancyStatus As VacancyStatusDataTable
    
    Private tableCandidateStatus As CandidateStatusDataTable
    
    Private tableVacancyType As VacancyTypeDataTable
    
    Private tableSourceType As SourceTypeDataTable
    
    Private tableJobType As JobTypeDataTable
    
    Private tableClientAccess As ClientAccessDataTable
    
    Private tablePlacements As PlacementsDataTable
    
    Private tableSettings As SettingsDataTable
    
    Private tableSMSTexts As SMSTextsDataTable
    
    Private tableInterviews As InterviewsDataTable
    
    Private tableSites As SitesDataTable
    
    Private tableReferences As ReferencesDataTable
    
    Private tableBankDetails As BankDetailsDataTable
    
    Private tablePrimarySkills As PrimarySkillsDataTable
    
    Private tableContracts2 As Contracts2DataTable
    
    Private tableOperativesTime As OperativesTimeDataTable
    
    Private tableLogNotes2 As LogNotes2DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("DeskTop")) Is Nothing) Then
                MyBase.Tables.Add(New DeskTopDataTable(ds.Tables("DeskTop")))
            End If
            If (Not (ds.Tables("Contractors")) Is Nothing) Then
                MyBase.Tables.Add(New ContractorsDataTable(ds.Tables("Contractors")))
            End If
            If (Not (ds.Tables("Contracts")) Is Nothing) Then
                MyBase.Tables.Add(New ContractsDataTable(ds.Tables("Contracts")))
            End If
            If (Not (ds.Tables("CandidatesList2")) Is Nothing) Then
                MyBase.Tables.Add(New CandidatesList2DataTable(ds.Tables("CandidatesList2")))
            End If
            If (Not (ds.Tables("Attachments")) Is Nothing) Then
                MyBase.Tables.Add(New AttachmentsDataTable(ds.Tables("Attachments")))
            End If
            If (Not (ds.Tables("LogNotes")) Is Nothing) Then
                MyBase.Tables.Add(New LogNotesDataTable(ds.Tables("LogNotes")))
            End If
            If (Not (ds.Tables("LogItems2")) Is Nothing) Then
                MyBase.Tables.Add(New LogItems2DataTable(ds.Tables("LogItems2")))
            End If
            If (Not (ds.Tables("Companies")) Is Nothing) Then
                MyBase.Tables.Add(New CompaniesDataTable(ds.Tables("Companies")))
            End If
            If (Not (ds.Tables("DiaryEntries")) Is Nothing) Then
                MyBase.Tables.Add(New DiaryEntriesDataTable(ds.Tables("DiaryEntries")))
            End If
            If (Not (ds.Tables("KeySkills")) Is Nothing) Then
                MyBase.Tables.Add(New KeySkillsDataTable(ds.Tables("KeySkills")))
            End If
            If (Not (ds.Tables("DiaryTable")) Is Nothing) Then
                MyBase.Tables.Add(New DiaryTableDataTable(ds.Tables("DiaryTable")))
            End If
            If (Not (ds.Tables("Contacts")) Is Nothing) Then
                MyBase.Tables.Add(New ContactsDataTable(ds.Tables("Contacts")))
            End If
            If (Not (ds.Tables("Addresses")) Is Nothing) Then
                MyBase.Tables.Add(New AddressesDataTable(ds.Tables("Addresses")))
            End If
            If (Not (ds.Tables("Vacancies")) Is Nothing) Then
                MyBase.Tables.Add(New VacanciesDataTable(ds.Tables("Vacancies")))
            End If
            If (Not (ds.Tables("Position")) Is Nothing) Then
                MyBase.Tables.Add(New PositionDataTable(ds.Tables("Position")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("Sectors")) Is Nothing) Then
                MyBase.Tables.Add(New SectorsDataTable(ds.Tables("Sectors")))
            End If
            If (Not (ds.Tables("Locations")) Is Nothing) Then
                MyBase.Tables.Add(New LocationsDataTable(ds.Tables("Locations")))
            End If
            If (Not (ds.Tables("County")) Is Nothing) Then
                MyBase.Tables.Add(New CountyDataTable(ds.Tables("County")))
            End If
            If (Not (ds.Tables("Country")) Is Nothing) Then
                MyBase.Tables.Add(New CountryDataTable(ds.Tables("Country")))
            End If
            If (Not (ds.Tables("ContactType")) Is Nothing) Then
                MyBase.Tables.Add(New ContactTypeDataTable(ds.Tables("ContactType")))
            End If
            If (Not (ds.Tables("Titles")) Is Nothing) Then
                MyBase.Tables.Add(New TitlesDataTable(ds.Tables("Titles")))
            End If
            If (Not (ds.Tables("ClientStatus")) Is Nothing) Then
                MyBase.Tables.Add(New ClientStatusDataTable(ds.Tables("ClientStatus")))
            End If
            If (Not (ds.Tables("VacancyStatus")) Is Nothing) Then
                MyBase.Tables.Add(New VacancyStatusDataTable(ds.Tables("VacancyStatus")))
            End If
            If (Not (ds.Tables("CandidateStatus")) Is Nothing) Then
                MyBase.Tables.Add(New CandidateStatusDataTable(ds.Tables("CandidateStatus")))
            End If
            If (Not (ds.Tables("VacancyType")) Is Nothing) Then
                MyBase.Tables.Add(New VacancyTypeDataTable(ds.Tables("VacancyType")))
            End If
            If (Not (ds.Tables("SourceType")) Is Nothing) Then
                MyBase.Tables.Add(New SourceTypeDataTable(ds.Tables("SourceType")))
            End If
            If (Not (ds.Tables("JobType")) Is Nothing) Then
                MyBase.Tables.Add(New JobTypeDataTable(ds.Tables("JobType")))
            End If
            If (Not (ds.Tables("ClientAccess")) Is Nothing) Then
                MyBase.Tables.Add(New ClientAccessDataTable(ds.Tables("ClientAccess")))
            End If
            If (Not (ds.Tables("Placements")) Is Nothing) Then
                MyBase.Tables.Add(New PlacementsDataTable(ds.Tables("Placements")))
            End If
            If (Not (ds.Tables("Settings")) Is Nothing) Then
                MyBase.Tables.Add(New SettingsDataTable(ds.Tables("Settings")))
            End If
            If (Not (ds.Tables("SMSTexts")) Is Nothing) Then
                MyBase.Tables.Add(New SMSTextsDataTable(ds.Tables("SMSTexts")))
            End If
            If (Not (ds.Tables("Interviews")) Is Nothing) Then
                MyBase.Tables.Add(New InterviewsDataTable(ds.Tables("Interviews")))
            End If
            If (Not (ds.Tables("Sites")) Is Nothing) Then
                MyBase.Tables.Add(New SitesDataTable(ds.Tables("Sites")))
            End If
            If (Not (ds.Tables("References")) Is Nothing) Then
                MyBase.Tables.Add(New ReferencesDataTable(ds.Tables("References")))
            End If
            If (Not (ds.Tables("BankDetails")) Is Nothing) Then
                MyBase.Tables.Add(New BankDetailsDataTable(ds.Tables("BankDetails")))
            End If
            If (Not (ds.Tables("PrimarySkills")) Is Nothing) Then
                MyBase.Tables.Add(New PrimarySkillsDataTable(ds.Tables("PrimarySkills")))
            End If
            If (Not (ds.Tables("Contracts2")) Is Nothing) Then
                MyBase.Tables.Add(New Contracts2DataTable(ds.Tables("Contracts2")))
            End If
            If (Not (ds.Tables("OperativesTime")) Is Nothing) Then
                MyBase.Tables.Add(New OperativesTimeDataTable(ds.Tables("OperativesTime")))
            End If
            If (Not (ds.Tables("LogNotes2")) Is Nothing) Then
                MyBase.Tables.Add(New LogNotes2DataTable(ds.Tables("LogNotes2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeskTop() As DeskTopDataTable
        Get
            Return Me.tableDeskTop
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contractors() As ContractorsDataTable
        Get
            Return Me.tableContractors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contracts() As ContractsDataTable
        Get
            Return Me.tableContracts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CandidatesList2() As CandidatesList2DataTable
        Get
            Return Me.tableCandidatesList2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Attachments() As AttachmentsDataTable
        Get
            Return Me.tableAttachments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogNotes() As LogNotesDataTable
        Get
            Return Me.tableLogNotes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogItems2() As LogItems2DataTable
        Get
            Return Me.tableLogItems2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Companies() As CompaniesDataTable
        Get
            Return Me.tableCompanies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiaryEntries() As DiaryEntriesDataTable
        Get
            Return Me.tableDiaryEntries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KeySkills() As KeySkillsDataTable
        Get
            Return Me.tableKeySkills
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiaryTable() As DiaryTableDataTable
        Get
            Return Me.tableDiaryTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contacts() As ContactsDataTable
        Get
            Return Me.tableContacts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Addresses() As AddressesDataTable
        Get
            Return Me.tableAddresses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vacancies() As VacanciesDataTable
        Get
            Return Me.tableVacancies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Position() As PositionDataTable
        Get
            Return Me.tablePosition
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sectors() As SectorsDataTable
        Get
            Return Me.tableSectors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Locations() As LocationsDataTable
        Get
            Return Me.tableLocations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property County() As CountyDataTable
        Get
            Return Me.tableCounty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Country() As CountryDataTable
        Get
            Return Me.tableCountry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContactType() As ContactTypeDataTable
        Get
            Return Me.tableContactType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Titles() As TitlesDataTable
        Get
            Return Me.tableTitles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClientStatus() As ClientStatusDataTable
        Get
            Return Me.tableClientStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VacancyStatus() As VacancyStatusDataTable
        Get
            Return Me.tableVacancyStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CandidateStatus() As CandidateStatusDataTable
        Get
            Return Me.tableCandidateStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VacancyType() As VacancyTypeDataTable
        Get
            Return Me.tableVacancyType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SourceType() As SourceTypeDataTable
        Get
            Return Me.tableSourceType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobType() As JobTypeDataTable
        Get
            Return Me.tableJobType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClientAccess() As ClientAccessDataTable
        Get
            Return Me.tableClientAccess
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Placements() As PlacementsDataTable
        Get
            Return Me.tablePlacements
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Settings() As SettingsDataTable
        Get
            Return Me.tableSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SMSTexts() As SMSTextsDataTable
        Get
            Return Me.tableSMSTexts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Interviews() As InterviewsDataTable
        Get
            Return Me.tableInterviews
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sites() As SitesDataTable
        Get
            Return Me.tableSites
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property References() As ReferencesDataTable
        Get
            Return Me.tableReferences
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BankDetails() As BankDetailsDataTable
        Get
            Return Me.tableBankDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrimarySkills() As PrimarySkillsDataTable
        Get
            Return Me.tablePrimarySkills
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contracts2() As Contracts2DataTable
        Get
            Return Me.tableContracts2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OperativesTime() As OperativesTimeDataTable
        Get
            Return Me.tableOperativesTime
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogNotes2() As LogNotes2DataTable
        Get
            Return Me.tableLogNotes2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
