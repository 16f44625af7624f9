Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ContactsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnContactId As Global.System.Data.DataColumn
        
        Private columnDescriptor As Global.System.Data.DataColumn
        
        Private columnLastUpdate As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnDisplayName As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnJobTitle As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnCompanyId As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnSector As Global.System.Data.DataColumn
        
        Private columnRegDate As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnAgreedToEmail As Global.System.Data.DataColumn
        
        Private columnAgreedTerms As Global.System.Data.DataColumn
        
        Private columnDirectTel As Global.System.Data.DataColumn
        
        Private columnWorkTel As Global.System.Data.DataColumn
        
        Private columnMobileTel As Global.System.Data.DataColumn
        
        Private columnHomeTel As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnWebSite As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private _columnCity_Town As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnDoB As Global.System.Data.DataColumn
        
        Private columnContactStatus As Global.System.Data.DataColumn
        
        Private columnContactSource As Global.System.Data.DataColumn
        
        Private columnDateEmailed As Global.System.Data.DataColumn
        
        Private columnPositionWanted As Global.System.Data.DataColumn
        
        Private columnSectorWanted As Global.System.Data.DataColumn
        
        Private columnJobType As Global.System.Data.DataColumn
        
        Private columnSalaryWanted As Global.System.Data.DataColumn
        
        Private columnKeySkill As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnFullTime As Global.System.Data.DataColumn
        
        Private columnPerm As Global.System.Data.DataColumn
        
        Private columnAvailability As Global.System.Data.DataColumn
        
        Private columnCVReceived As Global.System.Data.DataColumn
        
        Private columnCheck1 As Global.System.Data.DataColumn
        
        Private columnCheck2 As Global.System.Data.DataColumn
        
        Private columnCVIn As Global.System.Data.DataColumn
        
        Private columnCVOut As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnPermanentJob As Global.System.Data.DataColumn
        
        Private columnFullTimeJob As Global.System.Data.DataColumn
        
        Private columnNINumber As Global.System.Data.DataColumn
        
        Private columnPrimarySkills As Global.System.Data.DataColumn
        
        Private columnHotList As Global.System.Data.DataColumn
        
        Private columnAltContact As Global.System.Data.DataColumn
        
        Private columnAltContactId As Global.System.Data.DataColumn
        
        Private columnAddress3 As Global.System.Data.DataColumn
        
        Private columnCandidateRef As Global.System.Data.DataColumn
        
        Private columnPlaced As Global.System.Data.DataColumn
        
        Private columnReasonDeclined As Global.System.Data.DataColumn
        
        Private columnSubLocation As Global.System.Data.DataColumn
        
        Private columnLastReviewDate As Global.System.Data.DataColumn
        
        Private columnNationality As Global.System.Data.DataColumn
        
        Private columnMoreOnFile As Global.System.Data.DataColumn
        
        Private columnDriveLicence As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEmail2 As Global.System.Data.DataColumn
        
        Private columnRefsChecked As Global.System.Data.DataColumn
        
        Private columnCurrentSalary As Global.System.Data.DataColumn
        
        Private columnPayRollNo As Global.System.Data.DataColumn
        
        Private columnRejectedKQ As Global.System.Data.DataColumn
        
        Private columnRejectedComp As Global.System.Data.DataColumn
        
        Private columnInvitedToAC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Contacts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescriptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgreedToEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgreedToEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgreedTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgreedTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DirectTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobileTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobileTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HomeTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomeTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _City_TownColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCity_Town
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateEmailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateEmailed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionWantedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPositionWanted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SectorWantedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectorWanted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalaryWantedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalaryWanted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeySkillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeySkill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvailabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvailability
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVReceived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PermanentJobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermanentJob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullTimeJobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullTimeJob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NINumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNINumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrimarySkillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimarySkills
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HotListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHotList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltContactIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltContactId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidateRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidateRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaced
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReasonDeclinedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReasonDeclined
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastReviewDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastReviewDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NationalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MoreOnFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoreOnFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriveLicenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriveLicence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefsCheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefsChecked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrentSalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayRollNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRollNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RejectedKQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejectedKQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RejectedCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejectedComp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvitedToACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitedToAC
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
        
        Public  Event ContactsRowChanging As ContactsRowChangeEventHandler
        
        Public  Event ContactsRowChanged As ContactsRowChangeEventHandler
        
        Public  Event ContactsRowDeleting As ContactsRowChangeEventHandler
        
        Public  Event ContactsRowDeleted As ContactsRowChangeEventHandler
        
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
                    ByVal _City_Town As String,  _
                    ByVal County As String,  _
                    ByVal PostCode As String,  _
                    ByVal Country As String,  _
                    ByVal Comments As String,  _
                    ByVal DoB As Date,  _
                    ByVal ContactStatus As String,  _
                    ByVal ContactSource As String,  _
                    ByVal DateEmailed As Date,  _
                    ByVal PositionWanted As String,  _
                    ByVal SectorWanted As String,  _
                    ByVal JobType As String,  _
                    ByVal SalaryWanted As String,  _
                    ByVal KeySkill As String,  _
                    ByVal Source As String,  _
                    ByVal FullTime As Boolean,  _
                    ByVal Perm As Boolean,  _
                    ByVal Availability As Date,  _
                    ByVal CVReceived As Boolean,  _
                    ByVal Check1 As Boolean,  _
                    ByVal Check2 As Boolean,  _
                    ByVal CVIn As String,  _
                    ByVal CVOut As String,  _
                    ByVal Location As String,  _
                    ByVal PermanentJob As String,  _
                    ByVal FullTimeJob As String,  _
                    ByVal NINumber As String,  _
                    ByVal PrimarySkills As String,  _
                    ByVal HotList As String,  _
                    ByVal AltContact As String,  _
                    ByVal AltContactId As String,  _
                    ByVal Address3 As String,  _
                    ByVal CandidateRef As String,  _
                    ByVal Placed As Boolean,  _
                    ByVal ReasonDeclined As String,  _
                    ByVal SubLocation As String,  _
                    ByVal LastReviewDate As Date,  _
                    ByVal Nationality As String,  _
                    ByVal MoreOnFile As Boolean,  _
                    ByVal DriveLicence As Boolean,  _
                    ByVal StartDate As Date,  _
                    ByVal Email2 As String,  _
                    ByVal RefsChecked As Boolean,  _
                    ByVal CurrentSalary As String,  _
                    ByVal PayRollNo As String,  _
                    ByVal RejectedKQ As Boolean,  _
                    ByVal RejectedComp As Boolean,  _
                    ByVal InvitedToAC As Boolean) As ContactsRow
            Dim rowContactsRow As ContactsRow = CType(Me.NewRow,ContactsRow)
            Dim columnValuesArray() As Object = New Object() {ContactId, Descriptor, LastUpdate, UserName, FirstName, LastName, DisplayName, Type, Title, JobTitle, Company, CompanyId, Department, Sector, RegDate, Email, AgreedToEmail, AgreedTerms, DirectTel, WorkTel, MobileTel, HomeTel, Fax, WebSite, Address1, Address2, _City_Town, County, PostCode, Country, Comments, DoB, ContactStatus, ContactSource, DateEmailed, PositionWanted, SectorWanted, JobType, SalaryWanted, KeySkill, Source, FullTime, Perm, Availability, CVReceived, Check1, Check2, CVIn, CVOut, Location, PermanentJob, FullTimeJob, NINumber, PrimarySkills, HotList, AltContact, AltContactId, Address3, CandidateRef, Placed, ReasonDeclined, SubLocation, LastReviewDate, Nationality, MoreOnFile, DriveLicence, StartDate, Email2, RefsChecked, CurrentSalary, PayRollNo, RejectedKQ, RejectedComp, InvitedToAC}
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
            Me._columnCity_Town = MyBase.Columns("City/Town")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnDoB = MyBase.Columns("DoB")
            Me.columnContactStatus = MyBase.Columns("ContactStatus")
            Me.columnContactSource = MyBase.Columns("ContactSource")
            Me.columnDateEmailed = MyBase.Columns("DateEmailed")
            Me.columnPositionWanted = MyBase.Columns("PositionWanted")
            Me.columnSectorWanted = MyBase.Columns("SectorWanted")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnSalaryWanted = MyBase.Columns("SalaryWanted")
            Me.columnKeySkill = MyBase.Columns("KeySkill")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnFullTime = MyBase.Columns("FullTime")
            Me.columnPerm = MyBase.Columns("Perm")
            Me.columnAvailability = MyBase.Columns("Availability")
            Me.columnCVReceived = MyBase.Columns("CVReceived")
            Me.columnCheck1 = MyBase.Columns("Check1")
            Me.columnCheck2 = MyBase.Columns("Check2")
            Me.columnCVIn = MyBase.Columns("CVIn")
            Me.columnCVOut = MyBase.Columns("CVOut")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnPermanentJob = MyBase.Columns("PermanentJob")
            Me.columnFullTimeJob = MyBase.Columns("FullTimeJob")
            Me.columnNINumber = MyBase.Columns("NINumber")
            Me.columnPrimarySkills = MyBase.Columns("PrimarySkills")
            Me.columnHotList = MyBase.Columns("HotList")
            Me.columnAltContact = MyBase.Columns("AltContact")
            Me.columnAltContactId = MyBase.Columns("AltContactId")
            Me.columnAddress3 = MyBase.Columns("Address3")
            Me.columnCandidateRef = MyBase.Columns("CandidateRef")
            Me.columnPlaced = MyBase.Columns("Placed")
            Me.columnReasonDeclined = MyBase.Columns("ReasonDeclined")
            Me.columnSubLocation = MyBase.Columns("SubLocation")
            Me.columnLastReviewDate = MyBase.Columns("LastReviewDate")
            Me.columnNationality = MyBase.Columns("Nationality")
            Me.columnMoreOnFile = MyBase.Columns("MoreOnFile")
            Me.columnDriveLicence = MyBase.Columns("DriveLicence")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEmail2 = MyBase.Columns("Email2")
            Me.columnRefsChecked = MyBase.Columns("RefsChecked")
            Me.columnCurrentSalary = MyBase.Columns("CurrentSalary")
            Me.columnPayRollNo = MyBase.Columns("PayRollNo")
            Me.columnRejectedKQ = MyBase.Columns("RejectedKQ")
            Me.columnRejectedComp = MyBase.Columns("RejectedComp")
            Me.columnInvitedToAC = MyBase.Columns("InvitedToAC")
        End Sub
        
    End Class
    
End Class
