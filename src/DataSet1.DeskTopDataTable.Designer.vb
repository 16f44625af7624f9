Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableDeskTop = CType(MyBase.Tables("DeskTop"),DeskTopDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeskTop) Is Nothing) Then
                Me.tableDeskTop.InitVars
            End If
        End If
        Me.tableContractors = CType(MyBase.Tables("Contractors"),ContractorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContractors) Is Nothing) Then
                Me.tableContractors.InitVars
            End If
        End If
        Me.tableContracts = CType(MyBase.Tables("Contracts"),ContractsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContracts) Is Nothing) Then
                Me.tableContracts.InitVars
            End If
        End If
        Me.tableCandidatesList2 = CType(MyBase.Tables("CandidatesList2"),CandidatesList2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCandidatesList2) Is Nothing) Then
                Me.tableCandidatesList2.InitVars
            End If
        End If
        Me.tableAttachments = CType(MyBase.Tables("Attachments"),AttachmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttachments) Is Nothing) Then
                Me.tableAttachments.InitVars
            End If
        End If
        Me.tableLogNotes = CType(MyBase.Tables("LogNotes"),LogNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogNotes) Is Nothing) Then
                Me.tableLogNotes.InitVars
            End If
        End If
        Me.tableLogItems2 = CType(MyBase.Tables("LogItems2"),LogItems2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogItems2) Is Nothing) Then
                Me.tableLogItems2.InitVars
            End If
        End If
        Me.tableCompanies = CType(MyBase.Tables("Companies"),CompaniesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanies) Is Nothing) Then
                Me.tableCompanies.InitVars
            End If
        End If
        Me.tableDiaryEntries = CType(MyBase.Tables("DiaryEntries"),DiaryEntriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiaryEntries) Is Nothing) Then
                Me.tableDiaryEntries.InitVars
            End If
        End If
        Me.tableKeySkills = CType(MyBase.Tables("KeySkills"),KeySkillsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKeySkills) Is Nothing) Then
                Me.tableKeySkills.InitVars
            End If
        End If
        Me.tableDiaryTable = CType(MyBase.Tables("DiaryTable"),DiaryTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiaryTable) Is Nothing) Then
                Me.tableDiaryTable.InitVars
            End If
        End If
        Me.tableContacts = CType(MyBase.Tables("Contacts"),ContactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContacts) Is Nothing) Then
                Me.tableContacts.InitVars
            End If
        End If
        Me.tableAddresses = CType(MyBase.Tables("Addresses"),AddressesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAddresses) Is Nothing) Then
                Me.tableAddresses.InitVars
            End If
        End If
        Me.tableVacancies = CType(MyBase.Tables("Vacancies"),VacanciesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVacancies) Is Nothing) Then
                Me.tableVacancies.InitVars
            End If
        End If
        Me.tablePosition = CType(MyBase.Tables("Position"),PositionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosition) Is Nothing) Then
                Me.tablePosition.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableSectors = CType(MyBase.Tables("Sectors"),SectorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSectors) Is Nothing) Then
                Me.tableSectors.InitVars
            End If
        End If
        Me.tableLocations = CType(MyBase.Tables("Locations"),LocationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLocations) Is Nothing) Then
                Me.tableLocations.InitVars
            End If
        End If
        Me.tableCounty = CType(MyBase.Tables("County"),CountyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCounty) Is Nothing) Then
                Me.tableCounty.InitVars
            End If
        End If
        Me.tableCountry = CType(MyBase.Tables("Country"),CountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountry) Is Nothing) Then
                Me.tableCountry.InitVars
            End If
        End If
        Me.tableContactType = CType(MyBase.Tables("ContactType"),ContactTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContactType) Is Nothing) Then
                Me.tableContactType.InitVars
            End If
        End If
        Me.tableTitles = CType(MyBase.Tables("Titles"),TitlesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTitles) Is Nothing) Then
                Me.tableTitles.InitVars
            End If
        End If
        Me.tableClientStatus = CType(MyBase.Tables("ClientStatus"),ClientStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientStatus) Is Nothing) Then
                Me.tableClientStatus.InitVars
            End If
        End If
        Me.tableVacancyStatus = CType(MyBase.Tables("VacancyStatus"),VacancyStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVacancyStatus) Is Nothing) Then
                Me.tableVacancyStatus.InitVars
            End If
        End If
        Me.tableCandidateStatus = CType(MyBase.Tables("CandidateStatus"),CandidateStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCandidateStatus) Is Nothing) Then
                Me.tableCandidateStatus.InitVars
            End If
        End If
        Me.tableVacancyType = CType(MyBase.Tables("VacancyType"),VacancyTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVacancyType) Is Nothing) Then
                Me.tableVacancyType.InitVars
            End If
        End If
        Me.tableSourceType = CType(MyBase.Tables("SourceType"),SourceTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSourceType) Is Nothing) Then
                Me.tableSourceType.InitVars
            End If
        End If
        Me.tableJobType = CType(MyBase.Tables("JobType"),JobTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobType) Is Nothing) Then
                Me.tableJobType.InitVars
            End If
        End If
        Me.tableClientAccess = CType(MyBase.Tables("ClientAccess"),ClientAccessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientAccess) Is Nothing) Then
                Me.tableClientAccess.InitVars
            End If
        End If
        Me.tablePlacements = CType(MyBase.Tables("Placements"),PlacementsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlacements) Is Nothing) Then
                Me.tablePlacements.InitVars
            End If
        End If
        Me.tableSettings = CType(MyBase.Tables("Settings"),SettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettings) Is Nothing) Then
                Me.tableSettings.InitVars
            End If
        End If
        Me.tableSMSTexts = CType(MyBase.Tables("SMSTexts"),SMSTextsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMSTexts) Is Nothing) Then
                Me.tableSMSTexts.InitVars
            End If
        End If
        Me.tableInterviews = CType(MyBase.Tables("Interviews"),InterviewsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInterviews) Is Nothing) Then
                Me.tableInterviews.InitVars
            End If
        End If
        Me.tableSites = CType(MyBase.Tables("Sites"),SitesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSites) Is Nothing) Then
                Me.tableSites.InitVars
            End If
        End If
        Me.tableReferences = CType(MyBase.Tables("References"),ReferencesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReferences) Is Nothing) Then
                Me.tableReferences.InitVars
            End If
        End If
        Me.tableBankDetails = CType(MyBase.Tables("BankDetails"),BankDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBankDetails) Is Nothing) Then
                Me.tableBankDetails.InitVars
            End If
        End If
        Me.tablePrimarySkills = CType(MyBase.Tables("PrimarySkills"),PrimarySkillsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrimarySkills) Is Nothing) Then
                Me.tablePrimarySkills.InitVars
            End If
        End If
        Me.tableContracts2 = CType(MyBase.Tables("Contracts2"),Contracts2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableContracts2) Is Nothing) Then
                Me.tableContracts2.InitVars
            End If
        End If
        Me.tableOperativesTime = CType(MyBase.Tables("OperativesTime"),OperativesTimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperativesTime) Is Nothing) Then
                Me.tableOperativesTime.InitVars
            End If
        End If
        Me.tableLogNotes2 = CType(MyBase.Tables("LogNotes2"),LogNotes2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogNotes2) Is Nothing) Then
                Me.tableLogNotes2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Locale = New Global.System.Globalization.CultureInfo("en-GB")
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDeskTop = New DeskTopDataTable()
        MyBase.Tables.Add(Me.tableDeskTop)
        Me.tableContractors = New ContractorsDataTable()
        MyBase.Tables.Add(Me.tableContractors)
        Me.tableContracts = New ContractsDataTable()
        MyBase.Tables.Add(Me.tableContracts)
        Me.tableCandidatesList2 = New CandidatesList2DataTable()
        MyBase.Tables.Add(Me.tableCandidatesList2)
        Me.tableAttachments = New AttachmentsDataTable()
        MyBase.Tables.Add(Me.tableAttachments)
        Me.tableLogNotes = New LogNotesDataTable()
        MyBase.Tables.Add(Me.tableLogNotes)
        Me.tableLogItems2 = New LogItems2DataTable()
        MyBase.Tables.Add(Me.tableLogItems2)
        Me.tableCompanies = New CompaniesDataTable()
        MyBase.Tables.Add(Me.tableCompanies)
        Me.tableDiaryEntries = New DiaryEntriesDataTable()
        MyBase.Tables.Add(Me.tableDiaryEntries)
        Me.tableKeySkills = New KeySkillsDataTable()
        MyBase.Tables.Add(Me.tableKeySkills)
        Me.tableDiaryTable = New DiaryTableDataTable()
        MyBase.Tables.Add(Me.tableDiaryTable)
        Me.tableContacts = New ContactsDataTable()
        MyBase.Tables.Add(Me.tableContacts)
        Me.tableAddresses = New AddressesDataTable()
        MyBase.Tables.Add(Me.tableAddresses)
        Me.tableVacancies = New VacanciesDataTable()
        MyBase.Tables.Add(Me.tableVacancies)
        Me.tablePosition = New PositionDataTable()
        MyBase.Tables.Add(Me.tablePosition)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableSectors = New SectorsDataTable()
        MyBase.Tables.Add(Me.tableSectors)
        Me.tableLocations = New LocationsDataTable()
        MyBase.Tables.Add(Me.tableLocations)
        Me.tableCounty = New CountyDataTable()
        MyBase.Tables.Add(Me.tableCounty)
        Me.tableCountry = New CountryDataTable()
        MyBase.Tables.Add(Me.tableCountry)
        Me.tableContactType = New ContactTypeDataTable()
        MyBase.Tables.Add(Me.tableContactType)
        Me.tableTitles = New TitlesDataTable()
        MyBase.Tables.Add(Me.tableTitles)
        Me.tableClientStatus = New ClientStatusDataTable()
        MyBase.Tables.Add(Me.tableClientStatus)
        Me.tableVacancyStatus = New VacancyStatusDataTable()
        MyBase.Tables.Add(Me.tableVacancyStatus)
        Me.tableCandidateStatus = New CandidateStatusDataTable()
        MyBase.Tables.Add(Me.tableCandidateStatus)
        Me.tableVacancyType = New VacancyTypeDataTable()
        MyBase.Tables.Add(Me.tableVacancyType)
        Me.tableSourceType = New SourceTypeDataTable()
        MyBase.Tables.Add(Me.tableSourceType)
        Me.tableJobType = New JobTypeDataTable()
        MyBase.Tables.Add(Me.tableJobType)
        Me.tableClientAccess = New ClientAccessDataTable()
        MyBase.Tables.Add(Me.tableClientAccess)
        Me.tablePlacements = New PlacementsDataTable()
        MyBase.Tables.Add(Me.tablePlacements)
        Me.tableSettings = New SettingsDataTable()
        MyBase.Tables.Add(Me.tableSettings)
        Me.tableSMSTexts = New SMSTextsDataTable()
        MyBase.Tables.Add(Me.tableSMSTexts)
        Me.tableInterviews = New InterviewsDataTable()
        MyBase.Tables.Add(Me.tableInterviews)
        Me.tableSites = New SitesDataTable()
        MyBase.Tables.Add(Me.tableSites)
        Me.tableReferences = New ReferencesDataTable()
        MyBase.Tables.Add(Me.tableReferences)
        Me.tableBankDetails = New BankDetailsDataTable()
        MyBase.Tables.Add(Me.tableBankDetails)
        Me.tablePrimarySkills = New PrimarySkillsDataTable()
        MyBase.Tables.Add(Me.tablePrimarySkills)
        Me.tableContracts2 = New Contracts2DataTable()
        MyBase.Tables.Add(Me.tableContracts2)
        Me.tableOperativesTime = New OperativesTimeDataTable()
        MyBase.Tables.Add(Me.tableOperativesTime)
        Me.tableLogNotes2 = New LogNotes2DataTable()
        MyBase.Tables.Add(Me.tableLogNotes2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeskTop() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContractors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContracts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCandidatesList2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAttachments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLogNotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLogItems2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompanies() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDiaryEntries() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKeySkills() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDiaryTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContacts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAddresses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVacancies() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePosition() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSectors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLocations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCounty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCountry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContactType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTitles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClientStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVacancyStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCandidateStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVacancyType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSourceType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJobType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClientAccess() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePlacements() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSMSTexts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInterviews() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSites() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReferences() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBankDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrimarySkills() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContracts2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOperativesTime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLogNotes2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DeskTopDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
        Private columnDeskTopType As Global.System.Data.DataColumn
        
        Private columnRef As Global.System.Data.DataColumn
        
        Private columnFolder As Global.System.Data.DataColumn
        
        Private columnFilename As Global.System.Data.DataColumn
        
        Private columnText As Global.System.Data.DataColumn
        
        Private columnXCoord As Global.System.Data.DataColumn
        
        Private columnYCoord As Global.System.Data.DataColumn
        
        Public Event DeskTopRowChanging As DeskTopRowChangeEventHandler
        
        Public Event DeskTopRowChanged As DeskTopRowChangeEventHandler
        
        Public Event DeskTopRowDeleting As DeskTopRowChangeEventHandler
        
        Public Event DeskTopRowDeleted As DeskTopRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DeskTop"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
