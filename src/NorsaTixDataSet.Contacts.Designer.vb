Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContactsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateEmailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateEmailed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SegmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidateRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidateRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastMailShotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMailShot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HasSkillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasSkills
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NewsletterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewsletter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HasCertificationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasCertifications
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContactsRow
            Get
                Return CType(Me.Rows(index),ContactsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContactsRow(ByVal row As ContactsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContactsRow( _
                    ByVal ContactId As String,  _
                    ByVal Descriptor As Integer,  _
                    ByVal LastUpdate As Date,  _
                    ByVal UserName As String,  _
                    ByVal UserId As String,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal DisplayName As String,  _
                    ByVal Type As String,  _
                    ByVal Title As String,  _
                    ByVal JobTitle As String,  _
                    ByVal Company As String,  _
                    ByVal CompanyId As String,  _
                    ByVal Department As String,  _
                    ByVal Sector As String,  _
                    ByVal RegDate As Date,  _
                    ByVal Email As String,  _
                    ByVal EMail2 As String,  _
                    ByVal AgreedToEmail As Boolean,  _
                    ByVal AgreedTerms As Boolean,  _
                    ByVal DirectTel As String,  _
                    ByVal WorkTel As String,  _
                    ByVal MobileTel As String,  _
                    ByVal HomeTel As String,  _
                    ByVal Fax As String,  _
                    ByVal WebSite As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Address3 As String,  _
                    ByVal City As String,  _
                    ByVal County As String,  _
                    ByVal Country As String,  _
                    ByVal Comments As String,  _
                    ByVal ContactStatus As String,  _
                    ByVal ContactSource As String,  _
                    ByVal KeySkill As String,  _
                    ByVal Source As String,  _
                    ByVal Check1 As Boolean,  _
                    ByVal Check2 As Boolean,  _
                    ByVal Location As String,  _
                    ByVal PrimarySkills As String,  _
                    ByVal HotList As String,  _
                    ByVal AltContact As String,  _
                    ByVal AltContactId As String,  _
                    ByVal MoreOnFIle As Boolean,  _
                    ByVal GridEast As Integer,  _
                    ByVal GridNorth As Integer,  _
                    ByVal Longitude As Double,  _
                    ByVal Latitude As Double,  _
                    ByVal PostCode As String,  _
                    ByVal LastReviewDate As Date,  _
                    ByVal DateEmailed As Date,  _
                    ByVal Segment As String,  _
                    ByVal CandidateRef As Integer,  _
                    ByVal ImportKey As String,  _
                    ByVal LastMailShot As Date,  _
                    ByVal HasSkills As Boolean,  _
                    ByVal Distance As Integer,  _
                    ByVal Newsletter As Boolean,  _
                    ByVal HasCertifications As Boolean) As ContactsRow
            Dim rowContactsRow As ContactsRow = CType(Me.NewRow,ContactsRow)
            Dim columnValuesArray() As Object = New Object() {ContactId, Descriptor, LastUpdate, UserName, UserId, FirstName, LastName, DisplayName, Type, Title, JobTitle, Company, CompanyId, Department, Sector, RegDate, Email, EMail2, AgreedToEmail, AgreedTerms, DirectTel, WorkTel, MobileTel, HomeTel, Fax, WebSite, Address1, Address2, Address3, City, County, Country, Comments, ContactStatus, ContactSource, KeySkill, Source, Check1, Check2, Location, PrimarySkills, HotList, AltContact, AltContactId, MoreOnFIle, GridEast, GridNorth, Longitude, Latitude, PostCode, LastReviewDate, DateEmailed, Segment, CandidateRef, ImportKey, LastMailShot, HasSkills, Distance, Newsletter, HasCertifications}
            rowContactsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContactsRow)
            Return rowContactsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContactId(ByVal ContactId As String) As ContactsRow
            Return CType(Me.Rows.Find(New Object() {ContactId}),ContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContactsDataTable = CType(MyBase.Clone,ContactsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContactsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContactId = MyBase.Columns("ContactId")
            Me.columnDescriptor = MyBase.Columns("Descriptor")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnUserId = MyBase.Columns("UserId")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnDisplayName = MyBase.Columns("DisplayName")
            Me.columnType = MyBase.Columns("Type")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnJobTitle = MyBase.Columns("JobTitle")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnCompanyId = MyBase.Columns("CompanyId")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnSector = MyBase.Columns("Sector")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnEMail2 = MyBase.Columns("EMail2")
            Me.columnAgreedToEmail = MyBase.Columns("AgreedToEmail")
            Me.columnAgreedTerms = MyBase.Columns("AgreedTerms")
            Me.columnDirectTel = MyBase.Columns("DirectTel")
            Me.columnWorkTel = MyBase.Columns("WorkTel")
            Me.columnMobileTel = MyBase.Columns("MobileTel")
            Me.columnHomeTel = MyBase.Columns("HomeTel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnWebSite = MyBase.Columns("WebSite")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnAddress3 = MyBase.Columns("Address3")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnContactStatus = MyBase.Columns("ContactStatus")
            Me.columnContactSource = MyBase.Columns("ContactSource")
            Me.columnKeySkill = MyBase.Columns("KeySkill")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnCheck1 = MyBase.Columns("Check1")
            Me.columnCheck2 = MyBase.Columns("Check2")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnPrimarySkills = MyBase.Columns("PrimarySkills")
            Me.columnHotList = MyBase.Columns("HotList")
            Me.columnAltContact = MyBase.Columns("AltContact")
            Me.columnAltContactId = MyBase.Columns("AltContactId")
            Me.columnMoreOnFIle = MyBase.Columns("MoreOnFIle")
            Me.columnGridEast = MyBase.Columns("GridEast")
            Me.columnGridNorth = MyBase.Columns("GridNorth")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnLastReviewDate = MyBase.Columns("LastReviewDate")
            Me.columnDateEmailed = MyBase.Columns("DateEmailed")
            Me.columnSegment = MyBase.Columns("Segment")
            Me.columnCandidateRef = MyBase.Columns("CandidateRef")
            Me.columnImportKey = MyBase.Columns("ImportKey")
            Me.columnLastMailShot = MyBase.Columns("LastMailShot")
            Me.columnHasSkills = MyBase.Columns("HasSkills")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnNewsletter = MyBase.Columns("Newsletter")
            Me.columnHasCertifications = MyBase.Columns("HasCertifications")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContactId = New Global.System.Data.DataColumn("ContactId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactId)
            Me.columnDescriptor = New Global.System.Data.DataColumn("Descriptor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptor)
            Me.columnLastUpdate = New Global.System.Data.DataColumn("LastUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdate)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnUserId = New Global.System.Data.DataColumn("UserId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserId)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnDisplayName = New Global.System.Data.DataColumn("DisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayName)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnJobTitle = New Global.System.Data.DataColumn("JobTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTitle)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnCompanyId = New Global.System.Data.DataColumn("CompanyId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyId)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnSector = New Global.System.Data.DataColumn("Sector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSector)
            Me.columnRegDate = New Global.System.Data.DataColumn("RegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegDate)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnEMail2 = New Global.System.Data.DataColumn("EMail2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail2)
            Me.columnAgreedToEmail = New Global.System.Data.DataColumn("AgreedToEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreedToEmail)
            Me.columnAgreedTerms = New Global.System.Data.DataColumn("AgreedTerms", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreedTerms)
            Me.columnDirectTel = New Global.System.Data.DataColumn("DirectTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectTel)
            Me.columnWorkTel = New Global.System.Data.DataColumn("WorkTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkTel)
            Me.columnMobileTel = New Global.System.Data.DataColumn("MobileTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileTel)
            Me.columnHomeTel = New Global.System.Data.DataColumn("HomeTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnWebSite = New Global.System.Data.DataColumn("WebSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnAddress3 = New Global.System.Data.DataColumn("Address3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress3)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCounty = New Global.System.Data.DataColumn("County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounty)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnContactStatus = New Global.System.Data.DataColumn("ContactStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactStatus)
            Me.columnContactSource = New Global.System.Data.DataColumn("ContactSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactSource)
            Me.columnKeySkill = New Global.System.Data.DataColumn("KeySkill", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeySkill)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnCheck1 = New Global.System.Data.DataColumn("Check1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck1)
            Me.columnCheck2 = New Global.System.Data.DataColumn("Check2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck2)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnPrimarySkills = New Global.System.Data.DataColumn("PrimarySkills", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimarySkills)
            Me.columnHotList = New Global.System.Data.DataColumn("HotList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHotList)
            Me.columnAltContact = New Global.System.Data.DataColumn("AltContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltContact)
            Me.columnAltContactId = New Global.System.Data.DataColumn("AltContactId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltContactId)
            Me.columnMoreOnFIle = New Global.System.Data.DataColumn("MoreOnFIle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoreOnFIle)
            Me.columnGridEast = New Global.System.Data.DataColumn("GridEast", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGridEast)
            Me.columnGridNorth = New Global.System.Data.DataColumn("GridNorth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGridNorth)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnLastReviewDate = New Global.System.Data.DataColumn("LastReviewDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastReviewDate)
            Me.columnDateEmailed = New Global.System.Data.DataColumn("DateEmailed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEmailed)
            Me.columnSegment = New Global.System.Data.DataColumn("Segment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegment)
            Me.columnCandidateRef = New Global.System.Data.DataColumn("CandidateRef", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidateRef)
            Me.columnImportKey = New Global.System.Data.DataColumn("ImportKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportKey)
            Me.columnLastMailShot = New Global.System.Data.DataColumn("LastMailShot", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMailShot)
            Me.columnHasSkills = New Global.System.Data.DataColumn("HasSkills", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasSkills)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnNewsletter = New Global.System.Data.DataColumn("Newsletter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewsletter)
            Me.columnHasCertifications = New Global.System.Data.DataColumn("HasCertifications", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasCertifications)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContactId}, true))
            Me.columnContactId.AllowDBNull = false
            Me.columnContactId.Unique = true
            Me.columnContactId.MaxLength = 30
            Me.columnUserName.MaxLength = 30
            Me.columnUserId.MaxLength = 30
            Me.columnFirstName.MaxLength = 50
            Me.columnLastName.MaxLength = 100
            Me.columnDisplayName.MaxLength = 100
            Me.columnType.MaxLength = 30
            Me.columnTitle.MaxLength = 10
            Me.columnJobTitle.MaxLength = 250
            Me.columnCompany.MaxLength = 100
            Me.columnCompanyId.MaxLength = 30
            Me.columnDepartment.MaxLength = 50
            Me.columnSector.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnEMail2.MaxLength = 100
            Me.columnDirectTel.MaxLength = 50
            Me.columnWorkTel.MaxLength = 50
            Me.columnMobileTel.MaxLength = 50
            Me.columnHomeTel.MaxLength = 50
            Me.columnFax.MaxLength = 25
            Me.columnWebSite.MaxLength = 100
            Me.columnAddress1.MaxLength = 100
            Me.columnAddress2.MaxLength = 100
            Me.columnAddress3.MaxLength = 100
            Me.columnCity.MaxLength = 50
            Me.columnCounty.MaxLength = 25
            Me.columnCountry.MaxLength = 25
            Me.columnContactStatus.MaxLength = 25
            Me.columnContactSource.MaxLength = 100
            Me.columnKeySkill.MaxLength = 100
            Me.columnSource.MaxLength = 100
            Me.columnLocation.MaxLength = 50
            Me.columnHotList.MaxLength = 50
            Me.columnAltContact.MaxLength = 100
            Me.columnAltContactId.MaxLength = 30
            Me.columnPostCode.MaxLength = 25
            Me.columnSegment.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContactsRow() As ContactsRow
            Return CType(Me.NewRow,ContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContactsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContactsRowChangedEvent) Is Nothing) Then
                RaiseEvent ContactsRowChanged(Me, New ContactsRowChangeEvent(CType(e.Row,ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContactsRowChangingEvent) Is Nothing) Then
                RaiseEvent ContactsRowChanging(Me, New ContactsRowChangeEvent(CType(e.Row,ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContactsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContactsRowDeleted(Me, New ContactsRowChangeEvent(CType(e.Row,ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContactsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContactsRowDeleting(Me, New ContactsRowChangeEvent(CType(e.Row,ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContactsRow(ByVal row As ContactsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As NorsaTixDataSet = New NorsaTixDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ContactsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
End Class
