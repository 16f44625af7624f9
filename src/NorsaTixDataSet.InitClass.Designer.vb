Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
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
    Public ReadOnly Property WebVacancies() As WebVacanciesDataTable
        Get
            Return Me.tableWebVacancies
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
        Dim cln As NorsaTixDataSet = CType(MyBase.Clone,NorsaTixDataSet)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAddresses = CType(MyBase.Tables("Addresses"),AddressesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAddresses) Is Nothing) Then
                Me.tableAddresses.InitVars
            End If
        End If
        Me.tableAttachments = CType(MyBase.Tables("Attachments"),AttachmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttachments) Is Nothing) Then
                Me.tableAttachments.InitVars
            End If
        End If
        Me.tableAvailability = CType(MyBase.Tables("Availability"),AvailabilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAvailability) Is Nothing) Then
                Me.tableAvailability.InitVars
            End If
        End If
        Me.tableBankDetails = CType(MyBase.Tables("BankDetails"),BankDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBankDetails) Is Nothing) Then
                Me.tableBankDetails.InitVars
            End If
        End If
        Me.tableCandidateRefs = CType(MyBase.Tables("CandidateRefs"),CandidateRefsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCandidateRefs) Is Nothing) Then
                Me.tableCandidateRefs.InitVars
            End If
        End If
        Me.tableCandidates = CType(MyBase.Tables("Candidates"),CandidatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCandidates) Is Nothing) Then
                Me.tableCandidates.InitVars
            End If
        End If
        Me.tableCandidatesList2 = CType(MyBase.Tables("CandidatesList2"),CandidatesList2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCandidatesList2) Is Nothing) Then
                Me.tableCandidatesList2.InitVars
            End If
        End If
        Me.tableCertificates = CType(MyBase.Tables("Certificates"),CertificatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCertificates) Is Nothing) Then
                Me.tableCertificates.InitVars
            End If
        End If
        Me.tableCertifications = CType(MyBase.Tables("Certifications"),CertificationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCertifications) Is Nothing) Then
                Me.tableCertifications.InitVars
            End If
        End If
        Me.tableClientTerms = CType(MyBase.Tables("ClientTerms"),ClientTermsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientTerms) Is Nothing) Then
                Me.tableClientTerms.InitVars
            End If
        End If
        Me.tableCompanies = CType(MyBase.Tables("Companies"),CompaniesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanies) Is Nothing) Then
                Me.tableCompanies.InitVars
            End If
        End If
        Me.tableContacts = CType(MyBase.Tables("Contacts"),ContactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContacts) Is Nothing) Then
                Me.tableContacts.InitVars
            End If
        End If
        Me.tableContracts2 = CType(MyBase.Tables("Contracts2"),Contracts2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableContracts2) Is Nothing) Then
                Me.tableContracts2.InitVars
            End If
        End If
        Me.tableCounties = CType(MyBase.Tables("Counties"),CountiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCounties) Is Nothing) Then
                Me.tableCounties.InitVars
            End If
        End If
        Me.tableCountries = CType(MyBase.Tables("Countries"),CountriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountries) Is Nothing) Then
                Me.tableCountries.InitVars
            End If
        End If
        Me.tableDesktop = CType(MyBase.Tables("Desktop"),DesktopDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDesktop) Is Nothing) Then
                Me.tableDesktop.InitVars
            End If
        End If
        Me.tableDiaryTable = CType(MyBase.Tables("DiaryTable"),DiaryTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiaryTable) Is Nothing) Then
                Me.tableDiaryTable.InitVars
            End If
        End If
        Me.tableGeoPostcodes = CType(MyBase.Tables("GeoPostcodes"),GeoPostcodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeoPostcodes) Is Nothing) Then
                Me.tableGeoPostcodes.InitVars
            End If
        End If
        Me.tableHotLists = CType(MyBase.Tables("HotLists"),HotListsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHotLists) Is Nothing) Then
                Me.tableHotLists.InitVars
            End If
        End If
        Me.tableInterviews = CType(MyBase.Tables("Interviews"),InterviewsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInterviews) Is Nothing) Then
                Me.tableInterviews.InitVars
            End If
        End If
        Me.tableJobTitles = CType(MyBase.Tables("JobTitles"),JobTitlesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobTitles) Is Nothing) Then
                Me.tableJobTitles.InitVars
            End If
        End If
        Me.tableJournal = CType(MyBase.Tables("Journal"),JournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJournal) Is Nothing) Then
                Me.tableJournal.InitVars
            End If
        End If
        Me.tableLocations = CType(MyBase.Tables("Locations"),LocationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLocations) Is Nothing) Then
                Me.tableLocations.InitVars
            End If
        End If
        Me.tableLogData = CType(MyBase.Tables("LogData"),LogDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogData) Is Nothing) Then
                Me.tableLogData.InitVars
            End If
        End If
        Me.tableLogDataIndex = CType(MyBase.Tables("LogDataIndex"),LogDataIndexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogDataIndex) Is Nothing) Then
                Me.tableLogDataIndex.InitVars
            End If
        End If
        Me.tableLogItems = CType(MyBase.Tables("LogItems"),LogItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogItems) Is Nothing) Then
                Me.tableLogItems.InitVars
            End If
        End If
        Me.tableLogNotes2 = CType(MyBase.Tables("LogNotes2"),LogNotes2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogNotes2) Is Nothing) Then
                Me.tableLogNotes2.InitVars
            End If
        End If
        Me.tableNotes = CType(MyBase.Tables("Notes"),NotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNotes) Is Nothing) Then
                Me.tableNotes.InitVars
            End If
        End If
        Me.tableOperativesTime = CType(MyBase.Tables("OperativesTime"),OperativesTimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperativesTime) Is Nothing) Then
                Me.tableOperativesTime.InitVars
            End If
        End If
        Me.tablePlacements = CType(MyBase.Tables("Placements"),PlacementsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlacements) Is Nothing) Then
                Me.tablePlacements.InitVars
            End If
        End If
        Me.tableSectors = CType(MyBase.Tables("Sectors"),SectorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSectors) Is Nothing) Then
                Me.tableSectors.InitVars
            End If
        End If
        Me.tableSegments = CType(MyBase.Tables("Segments"),SegmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSegments) Is Nothing) Then
                Me.tableSegments.InitVars
            End If
        End If
        Me.tableServices = CType(MyBase.Tables("Services"),ServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServices) Is Nothing) Then
                Me.tableServices.InitVars
            End If
        End If
        Me.tableSettings = CType(MyBase.Tables("Settings"),SettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettings) Is Nothing) Then
                Me.tableSettings.InitVars
            End If
        End If
        Me.tableSgmtInstances = CType(MyBase.Tables("SgmtInstances"),SgmtInstancesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSgmtInstances) Is Nothing) Then
                Me.tableSgmtInstances.InitVars
            End If
        End If
        Me.tableSkillAliases = CType(MyBase.Tables("SkillAliases"),SkillAliasesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkillAliases) Is Nothing) Then
                Me.tableSkillAliases.InitVars
            End If
        End If
        Me.tableSkillInstances = CType(MyBase.Tables("SkillInstances"),SkillInstancesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkillInstances) Is Nothing) Then
                Me.tableSkillInstances.InitVars
            End If
        End If
        Me.tableSkills = CType(MyBase.Tables("Skills"),SkillsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkills) Is Nothing) Then
                Me.tableSkills.InitVars
            End If
        End If
        Me.tableSMSTexts = CType(MyBase.Tables("SMSTexts"),SMSTextsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMSTexts) Is Nothing) Then
                Me.tableSMSTexts.InitVars
            End If
        End If
        Me.tableStatus = CType(MyBase.Tables("Status"),StatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatus) Is Nothing) Then
                Me.tableStatus.InitVars
            End If
        End If
        Me.tableTeams = CType(MyBase.Tables("Teams"),TeamsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTeams) Is Nothing) Then
                Me.tableTeams.InitVars
            End If
        End If
        Me.tableTitles = CType(MyBase.Tables("Titles"),TitlesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTitles) Is Nothing) Then
                Me.tableTitles.InitVars
            End If
        End If
        Me.tableTypes = CType(MyBase.Tables("Types"),TypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypes) Is Nothing) Then
                Me.tableTypes.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableVacancies = CType(MyBase.Tables("Vacancies"),VacanciesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVacancies) Is Nothing) Then
                Me.tableVacancies.InitVars
            End If
        End If
        Me.tableWebVacancies = CType(MyBase.Tables("WebVacancies"),WebVacanciesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWebVacancies) Is Nothing) Then
                Me.tableWebVacancies.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "NorsaTixDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/NorsaTixDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAddresses = New AddressesDataTable
        MyBase.Tables.Add(Me.tableAddresses)
        Me.tableAttachments = New AttachmentsDataTable
        MyBase.Tables.Add(Me.tableAttachments)
        Me.tableAvailability = New AvailabilityDataTable
        MyBase.Tables.Add(Me.tableAvailability)
        Me.tableBankDetails = New BankDetailsDataTable
        MyBase.Tables.Add(Me.tableBankDetails)
        Me.tableCandidateRefs = New CandidateRefsDataTable
        MyBase.Tables.Add(Me.tableCandidateRefs)
        Me.tableCandidates = New CandidatesDataTable
        MyBase.Tables.Add(Me.tableCandidates)
        Me.tableCandidatesList2 = New CandidatesList2DataTable
        MyBase.Tables.Add(Me.tableCandidatesList2)
        Me.tableCertificates = New CertificatesDataTable
        MyBase.Tables.Add(Me.tableCertificates)
        Me.tableCertifications = New CertificationsDataTable
        MyBase.Tables.Add(Me.tableCertifications)
        Me.tableClientTerms = New ClientTermsDataTable
        MyBase.Tables.Add(Me.tableClientTerms)
        Me.tableCompanies = New CompaniesDataTable
        MyBase.Tables.Add(Me.tableCompanies)
        Me.tableContacts = New ContactsDataTable
        MyBase.Tables.Add(Me.tableContacts)
        Me.tableContracts2 = New Contracts2DataTable
        MyBase.Tables.Add(Me.tableContracts2)
        Me.tableCounties = New CountiesDataTable
        MyBase.Tables.Add(Me.tableCounties)
        Me.tableCountries = New CountriesDataTable
        MyBase.Tables.Add(Me.tableCountries)
        Me.tableDesktop = New DesktopDataTable
        MyBase.Tables.Add(Me.tableDesktop)
        Me.tableDiaryTable = New DiaryTableDataTable
        MyBase.Tables.Add(Me.tableDiaryTable)
        Me.tableGeoPostcodes = New GeoPostcodesDataTable
        MyBase.Tables.Add(Me.tableGeoPostcodes)
        Me.tableHotLists = New HotListsDataTable
        MyBase.Tables.Add(Me.tableHotLists)
        Me.tableInterviews = New InterviewsDataTable
        MyBase.Tables.Add(Me.tableInterviews)
        Me.tableJobTitles = New JobTitlesDataTable
        MyBase.Tables.Add(Me.tableJobTitles)
        Me.tableJournal = New JournalDataTable
        MyBase.Tables.Add(Me.tableJournal)
        Me.tableLocations = New LocationsDataTable
        MyBase.Tables.Add(Me.tableLocations)
        Me.tableLogData = New LogDataDataTable
        MyBase.Tables.Add(Me.tableLogData)
        Me.tableLogDataIndex = New LogDataIndexDataTable
        MyBase.Tables.Add(Me.tableLogDataIndex)
        Me.tableLogItems = New LogItemsDataTable
        MyBase.Tables.Add(Me.tableLogItems)
        Me.tableLogNotes2 = New LogNotes2DataTable
        MyBase.Tables.Add(Me.tableLogNotes2)
        Me.tableNotes = New NotesDataTable
        MyBase.Tables.Add(Me.tableNotes)
        Me.tableOperativesTime = New OperativesTimeDataTable
        MyBase.Tables.Add(Me.tableOperativesTime)
        Me.tablePlacements = New PlacementsDataTable
        MyBase.Tables.Add(Me.tablePlacements)
        Me.tableSectors = New SectorsDataTable
        MyBase.Tables.Add(Me.tableSectors)
        Me.tableSegments = New SegmentsDataTable
        MyBase.Tables.Add(Me.tableSegments)
        Me.tableServices = New ServicesDataTable
        MyBase.Tables.Add(Me.tableServices)
        Me.tableSettings = New SettingsDataTable
        MyBase.Tables.Add(Me.tableSettings)
        Me.tableSgmtInstances = New SgmtInstancesDataTable
        MyBase.Tables.Add(Me.tableSgmtInstances)
        Me.tableSkillAliases = New SkillAliasesDataTable
        MyBase.Tables.Add(Me.tableSkillAliases)
        Me.tableSkillInstances = New SkillInstancesDataTable
        MyBase.Tables.Add(Me.tableSkillInstances)
        Me.tableSkills = New SkillsDataTable
        MyBase.Tables.Add(Me.tableSkills)
        Me.tableSMSTexts = New SMSTextsDataTable
        MyBase.Tables.Add(Me.tableSMSTexts)
        Me.tableStatus = New StatusDataTable
        MyBase.Tables.Add(Me.tableStatus)
        Me.tableTeams = New TeamsDataTable
        MyBase.Tables.Add(Me.tableTeams)
        Me.tableTitles = New TitlesDataTable
        MyBase.Tables.Add(Me.tableTitles)
        Me.tableTypes = New TypesDataTable
        MyBase.Tables.Add(Me.tableTypes)
        Me.tableUsers = New UsersDataTable
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableVacancies = New VacanciesDataTable
        MyBase.Tables.Add(Me.tableVacancies)
        Me.tableWebVacancies = New WebVacanciesDataTable
        MyBase.Tables.Add(Me.tableWebVacancies)
    End Sub
    
End Class
