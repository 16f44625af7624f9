Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("NorsaTixDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAddresses As AddressesDataTable
    
    Private tableAttachments As AttachmentsDataTable
    
    Private tableAvailability As AvailabilityDataTable
    
    Private tableBankDetails As BankDetailsDataTable
    
    Private tableCandidateRefs As CandidateRefsDataTable
    
    Private tableCandidates As CandidatesDataTable
    
    Private tableCandidatesList2 As CandidatesList2DataTable
    
    Private tableCertificates As CertificatesDataTable
    
    Private tableCertifications As CertificationsDataTable
    
    Private tableClientTerms As ClientTermsDataTable
    
    Private tableCompanies As CompaniesDataTable
    
    Private tableContacts As ContactsDataTable
    
    Private tableContracts2 As Contracts2DataTable
    
    Private tableCounties As CountiesDataTable
    
    Private tableCountries As CountriesDataTable
    
    Private tableDesktop As DesktopDataTable
    
    Private tableDiaryTable As DiaryTableDataTable
    
    Private tableGeoPostcodes As GeoPostcodesDataTable
    
    Private tableHotLists As HotListsDataTable
    
    Private tableInterviews As InterviewsDataTable
    
    Private tableJobTitles As JobTitlesDataTable
    
    Private tableJournal As JournalDataTable
    
    Private tableLocations As LocationsDataTable
    
    Private tableLogData As LogDataDataTable
    
    Private tableLogDataIndex As LogDataIndexDataTable
    
    Private tableLogItems As LogItemsDataTable
    
    Private tableLogNotes2 As LogNotes2DataTable
    
    Private tableNotes As NotesDataTable
    
    Private tableOperativesTime As OperativesTimeDataTable
    
    Private tablePlacements As PlacementsDataTable
    
    Private tableSectors As SectorsDataTable
    
    Private tableSegments As SegmentsDataTable
    
    Private tableServices As ServicesDataTable
    
    Private tableSettings As SettingsDataTable
    
    Private tableSgmtInstances As SgmtInstancesDataTable
    
    Private tableSkillAliases As SkillAliasesDataTable
    
    Private tableSkillInstances As SkillInstancesDataTable
    
    Private tableSkills As SkillsDataTable
    
    Private tableSMSTexts As SMSTextsDataTable
    
    Private tableStatus As StatusDataTable
    
    Private tableTeams As TeamsDataTable
    
    Private tableTitles As TitlesDataTable
    
    Private tableTypes As TypesDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableVacancies As VacanciesDataTable
    
    Private tableWebVacancies As WebVacanciesDataTable
    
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
            If (Not (ds.Tables("Addresses")) Is Nothing) Then
                MyBase.Tables.Add(New AddressesDataTable(ds.Tables("Addresses")))
            End If
            If (Not (ds.Tables("Attachments")) Is Nothing) Then
                MyBase.Tables.Add(New AttachmentsDataTable(ds.Tables("Attachments")))
            End If
            If (Not (ds.Tables("Availability")) Is Nothing) Then
                MyBase.Tables.Add(New AvailabilityDataTable(ds.Tables("Availability")))
            End If
            If (Not (ds.Tables("BankDetails")) Is Nothing) Then
                MyBase.Tables.Add(New BankDetailsDataTable(ds.Tables("BankDetails")))
            End If
            If (Not (ds.Tables("CandidateRefs")) Is Nothing) Then
                MyBase.Tables.Add(New CandidateRefsDataTable(ds.Tables("CandidateRefs")))
            End If
            If (Not (ds.Tables("Candidates")) Is Nothing) Then
                MyBase.Tables.Add(New CandidatesDataTable(ds.Tables("Candidates")))
            End If
            If (Not (ds.Tables("CandidatesList2")) Is Nothing) Then
                MyBase.Tables.Add(New CandidatesList2DataTable(ds.Tables("CandidatesList2")))
            End If
            If (Not (ds.Tables("Certificates")) Is Nothing) Then
                MyBase.Tables.Add(New CertificatesDataTable(ds.Tables("Certificates")))
            End If
            If (Not (ds.Tables("Certifications")) Is Nothing) Then
                MyBase.Tables.Add(New CertificationsDataTable(ds.Tables("Certifications")))
            End If
            If (Not (ds.Tables("ClientTerms")) Is Nothing) Then
                MyBase.Tables.Add(New ClientTermsDataTable(ds.Tables("ClientTerms")))
            End If
            If (Not (ds.Tables("Companies")) Is Nothing) Then
                MyBase.Tables.Add(New CompaniesDataTable(ds.Tables("Companies")))
            End If
            If (Not (ds.Tables("Contacts")) Is Nothing) Then
                MyBase.Tables.Add(New ContactsDataTable(ds.Tables("Contacts")))
            End If
            If (Not (ds.Tables("Contracts2")) Is Nothing) Then
                MyBase.Tables.Add(New Contracts2DataTable(ds.Tables("Contracts2")))
            End If
            If (Not (ds.Tables("Counties")) Is Nothing) Then
                MyBase.Tables.Add(New CountiesDataTable(ds.Tables("Counties")))
            End If
            If (Not (ds.Tables("Countries")) Is Nothing) Then
                MyBase.Tables.Add(New CountriesDataTable(ds.Tables("Countries")))
            End If
            If (Not (ds.Tables("Desktop")) Is Nothing) Then
                MyBase.Tables.Add(New DesktopDataTable(ds.Tables("Desktop")))
            End If
            If (Not (ds.Tables("DiaryTable")) Is Nothing) Then
                MyBase.Tables.Add(New DiaryTableDataTable(ds.Tables("DiaryTable")))
            End If
            If (Not (ds.Tables("GeoPostcodes")) Is Nothing) Then
                MyBase.Tables.Add(New GeoPostcodesDataTable(ds.Tables("GeoPostcodes")))
            End If
            If (Not (ds.Tables("HotLists")) Is Nothing) Then
                MyBase.Tables.Add(New HotListsDataTable(ds.Tables("HotLists")))
            End If
            If (Not (ds.Tables("Interviews")) Is Nothing) Then
                MyBase.Tables.Add(New InterviewsDataTable(ds.Tables("Interviews")))
            End If
            If (Not (ds.Tables("JobTitles")) Is Nothing) Then
                MyBase.Tables.Add(New JobTitlesDataTable(ds.Tables("JobTitles")))
            End If
            If (Not (ds.Tables("Journal")) Is Nothing) Then
                MyBase.Tables.Add(New JournalDataTable(ds.Tables("Journal")))
            End If
            If (Not (ds.Tables("Locations")) Is Nothing) Then
                MyBase.Tables.Add(New LocationsDataTable(ds.Tables("Locations")))
            End If
            If (Not (ds.Tables("LogData")) Is Nothing) Then
                MyBase.Tables.Add(New LogDataDataTable(ds.Tables("LogData")))
            End If
            If (Not (ds.Tables("LogDataIndex")) Is Nothing) Then
                MyBase.Tables.Add(New LogDataIndexDataTable(ds.Tables("LogDataIndex")))
            End If
            If (Not (ds.Tables("LogItems")) Is Nothing) Then
                MyBase.Tables.Add(New LogItemsDataTable(ds.Tables("LogItems")))
            End If
            If (Not (ds.Tables("LogNotes2")) Is Nothing) Then
                MyBase.Tables.Add(New LogNotes2DataTable(ds.Tables("LogNotes2")))
            End If
            If (Not (ds.Tables("Notes")) Is Nothing) Then
                MyBase.Tables.Add(New NotesDataTable(ds.Tables("Notes")))
            End If
            If (Not (ds.Tables("OperativesTime")) Is Nothing) Then
                MyBase.Tables.Add(New OperativesTimeDataTable(ds.Tables("OperativesTime")))
            End If
            If (Not (ds.Tables("Placements")) Is Nothing) Then
                MyBase.Tables.Add(New PlacementsDataTable(ds.Tables("Placements")))
            End If
            If (Not (ds.Tables("Sectors")) Is Nothing) Then
                MyBase.Tables.Add(New SectorsDataTable(ds.Tables("Sectors")))
            End If
            If (Not (ds.Tables("Segments")) Is Nothing) Then
                MyBase.Tables.Add(New SegmentsDataTable(ds.Tables("Segments")))
            End If
            If (Not (ds.Tables("Services")) Is Nothing) Then
                MyBase.Tables.Add(New ServicesDataTable(ds.Tables("Services")))
            End If
            If (Not (ds.Tables("Settings")) Is Nothing) Then
                MyBase.Tables.Add(New SettingsDataTable(ds.Tables("Settings")))
            End If
            If (Not (ds.Tables("SgmtInstances")) Is Nothing) Then
                MyBase.Tables.Add(New SgmtInstancesDataTable(ds.Tables("SgmtInstances")))
            End If
            If (Not (ds.Tables("SkillAliases")) Is Nothing) Then
                MyBase.Tables.Add(New SkillAliasesDataTable(ds.Tables("SkillAliases")))
            End If
            If (Not (ds.Tables("SkillInstances")) Is Nothing) Then
                MyBase.Tables.Add(New SkillInstancesDataTable(ds.Tables("SkillInstances")))
            End If
            If (Not (ds.Tables("Skills")) Is Nothing) Then
                MyBase.Tables.Add(New SkillsDataTable(ds.Tables("Skills")))
            End If
            If (Not (ds.Tables("SMSTexts")) Is Nothing) Then
                MyBase.Tables.Add(New SMSTextsDataTable(ds.Tables("SMSTexts")))
            End If
            If (Not (ds.Tables("Status")) Is Nothing) Then
                MyBase.Tables.Add(New StatusDataTable(ds.Tables("Status")))
            End If
            If (Not (ds.Tables("Teams")) Is Nothing) Then
                MyBase.Tables.Add(New TeamsDataTable(ds.Tables("Teams")))
            End If
            If (Not (ds.Tables("Titles")) Is Nothing) Then
                MyBase.Tables.Add(New TitlesDataTable(ds.Tables("Titles")))
            End If
            If (Not (ds.Tables("Types")) Is Nothing) Then
                MyBase.Tables.Add(New TypesDataTable(ds.Tables("Types")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("Vacancies")) Is Nothing) Then
                MyBase.Tables.Add(New VacanciesDataTable(ds.Tables("Vacancies")))
            End If
            If (Not (ds.Tables("WebVacancies")) Is Nothing) Then
                MyBase.Tables.Add(New WebVacanciesDataTable(ds.Tables("WebVacancies")))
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
    Public ReadOnly Property Addresses() As AddressesDataTable
        Get
            Return Me.tableAddresses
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
    Public ReadOnly Property Availability() As AvailabilityDataTable
        Get
            Return Me.tableAvailability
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
    Public ReadOnly Property CandidateRefs() As CandidateRefsDataTable
        Get
            Return Me.tableCandidateRefs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Candidates() As CandidatesDataTable
        Get
            Return Me.tableCandidates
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
    Public ReadOnly Property Certificates() As CertificatesDataTable
        Get
            Return Me.tableCertificates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Certifications() As CertificationsDataTable
        Get
            Return Me.tableCertifications
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClientTerms() As ClientTermsDataTable
        Get
            Return Me.tableClientTerms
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
    Public ReadOnly Property Contacts() As ContactsDataTable
        Get
            Return Me.tableContacts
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
    Public ReadOnly Property Counties() As CountiesDataTable
        Get
            Return Me.tableCounties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Countries() As CountriesDataTable
        Get
            Return Me.tableCountries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Desktop() As DesktopDataTable
        Get
            Return Me.tableDesktop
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
    Public ReadOnly Property GeoPostcodes() As GeoPostcodesDataTable
        Get
            Return Me.tableGeoPostcodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HotLists() As HotListsDataTable
        Get
            Return Me.tableHotLists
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
    Public ReadOnly Property JobTitles() As JobTitlesDataTable
        Get
            Return Me.tableJobTitles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Journal() As JournalDataTable
        Get
            Return Me.tableJournal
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
    Public ReadOnly Property LogData() As LogDataDataTable
        Get
            Return Me.tableLogData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogDataIndex() As LogDataIndexDataTable
        Get
            Return Me.tableLogDataIndex
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogItems() As LogItemsDataTable
        Get
            Return Me.tableLogItems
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Notes() As NotesDataTable
        Get
            Return Me.tableNotes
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
    Public ReadOnly Property Placements() As PlacementsDataTable
        Get
            Return Me.tablePlacements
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
    Public ReadOnly Property Segments() As SegmentsDataTable
        Get
            Return Me.tableSegments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Services() As ServicesDataTable
        Get
            Return Me.tableServices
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
    Public ReadOnly Property SgmtInstances() As SgmtInstancesDataTable
        Get
            Return Me.tableSgmtInstances
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SkillAliases() As SkillAliasesDataTable
        Get
            Return Me.tableSkillAliases
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SkillInstances() As SkillInstancesDataTable
        Get
            Return Me.tableSkillInstances
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Skills() As SkillsDataTable
        Get
            Return Me.tableSkills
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
    Public ReadOnly Property Status() As StatusDataTable
        Get
            Return Me.tableStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Teams() As TeamsDataTable
        Get
            Return Me.tableTeams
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
    Public ReadOnly Property Types() As TypesDataTable
        Get
            Return Me.tableTypes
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
    
End Class
