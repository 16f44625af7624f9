Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AddressesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnContactId = New Global.System.Data.DataColumn("ContactId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactId)
            Me.columnContact = New Global.System.Data.DataColumn("Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact)
            Me.columnLastname = New Global.System.Data.DataColumn("Lastname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastname)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnJobTitle = New Global.System.Data.DataColumn("JobTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTitle)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnTelNo = New Global.System.Data.DataColumn("TelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelNo)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnAgreedToEmail = New Global.System.Data.DataColumn("AgreedToEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreedToEmail)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnTown = New Global.System.Data.DataColumn("Town", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTown)
            Me.columnCounty = New Global.System.Data.DataColumn("County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounty)
            Me.columnPostcode = New Global.System.Data.DataColumn("Postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostcode)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnLastUpdate = New Global.System.Data.DataColumn("LastUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdate)
            Me.columnAddress3 = New Global.System.Data.DataColumn("Address3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAddressesRow() As AddressesRow
            Return CType(Me.NewRow,AddressesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AddressesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AddressesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AddressesRowChangedEvent) Is Nothing) Then
                RaiseEvent AddressesRowChanged(Me, New AddressesRowChangeEvent(CType(e.Row,AddressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AddressesRowChangingEvent) Is Nothing) Then
                RaiseEvent AddressesRowChanging(Me, New AddressesRowChangeEvent(CType(e.Row,AddressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AddressesRowDeletedEvent) Is Nothing) Then
                RaiseEvent AddressesRowDeleted(Me, New AddressesRowChangeEvent(CType(e.Row,AddressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AddressesRowDeletingEvent) Is Nothing) Then
                RaiseEvent AddressesRowDeleting(Me, New AddressesRowChangeEvent(CType(e.Row,AddressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAddressesRow(ByVal row As AddressesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AddressesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VacanciesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnJobNumber As Global.System.Data.DataColumn
        
        Private columnContactId As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnDisplayName As Global.System.Data.DataColumn
        
        Private columnJobStatus As Global.System.Data.DataColumn
        
        Private columnJobTitle As Global.System.Data.DataColumn
        
        Private columnPermTemp As Global.System.Data.DataColumn
        
        Private columnFullPart As Global.System.Data.DataColumn
        
        Private columnVacanciesCount As Global.System.Data.DataColumn
        
        Private columnSector As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnSalary As Global.System.Data.DataColumn
        
        Private columnBenefits As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnRegDate As Global.System.Data.DataColumn
        
        Private columnVacancyType As Global.System.Data.DataColumn
        
        Private columnVacancyDetails As Global.System.Data.DataColumn
        
        Private columnKeySkills As Global.System.Data.DataColumn
        
        Private columnPermanentJob As Global.System.Data.DataColumn
        
        Private columnFullTimeJob As Global.System.Data.DataColumn
        
        Private columnFee As Global.System.Data.DataColumn
        
        Private columnJCRef As Global.System.Data.DataColumn
        
        Private columnJCManager As Global.System.Data.DataColumn
        
        Private columnJCTel As Global.System.Data.DataColumn
        
        Private columnLastUpdate As Global.System.Data.DataColumn
        
        Private columnVacancyId As Global.System.Data.DataColumn
        
        Private columnSalary1 As Global.System.Data.DataColumn
        
        Private columnReportTo As Global.System.Data.DataColumn
        
        Private columnSite As Global.System.Data.DataColumn
        
        Private columnHoursofWork As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnAssociate As Global.System.Data.DataColumn
        
        Private columnAssociateId As Global.System.Data.DataColumn
        
        Private columnMoreOnFile As Global.System.Data.DataColumn
        
        Private columnTargetCVs As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vacancies"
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
        Public ReadOnly Property JobNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PermTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullPart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VacanciesCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacanciesCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BenefitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenefits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VacancyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacancyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VacancyDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacancyDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeySkillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeySkills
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
        Public ReadOnly Property FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JCRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJCRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JCManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJCManager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JCTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJCTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VacancyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacancyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Salary1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalary1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReportToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HoursofWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoursofWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssociateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssociate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssociateIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssociateId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MoreOnFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoreOnFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TargetCVsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTargetCVs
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VacanciesRow
            Get
                Return CType(Me.Rows(index),VacanciesRow)
            End Get
        End Property
        
        Public Event VacanciesRowChanging As VacanciesRowChangeEventHandler
        
        Public Event VacanciesRowChanged As VacanciesRowChangeEventHandler
        
        Public Event VacanciesRowDeleting As VacanciesRowChangeEventHandler
        
        Public Event VacanciesRowDeleted As VacanciesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVacanciesRow(ByVal row As VacanciesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVacanciesRow(ByVal JobNumber As String, ByVal ContactId As String, ByVal Status As Integer, ByVal UserName As String, ByVal DisplayName As String, ByVal JobStatus As String, ByVal JobTitle As String, ByVal PermTemp As Boolean, ByVal FullPart As Boolean, ByVal VacanciesCount As String, ByVal Sector As String, ByVal Company As String, ByVal Location As String, ByVal Salary As String, ByVal Benefits As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal RegDate As Date, ByVal VacancyType As String, ByVal VacancyDetails As String, ByVal KeySkills As String, ByVal PermanentJob As String, ByVal FullTimeJob As String, ByVal Fee As String, ByVal JCRef As String, ByVal JCManager As String, ByVal JCTel As String, ByVal LastUpdate As Date, ByVal VacancyId As String, ByVal Salary1 As String, ByVal ReportTo As String, ByVal Site As String, ByVal HoursofWork As String, ByVal Department As String, ByVal Associate As String, ByVal AssociateId As String, ByVal MoreOnFile As Boolean, ByVal TargetCVs As Long) As VacanciesRow
            Dim rowVacanciesRow As VacanciesRow = CType(Me.NewRow,VacanciesRow)
            Dim columnValuesArray() As Object = New Object() {JobNumber, ContactId, Status, UserName, DisplayName, JobStatus, JobTitle, PermTemp, FullPart, VacanciesCount, Sector, Company, Location, Salary, Benefits, StartDate, EndDate, RegDate, VacancyType, VacancyDetails, KeySkills, PermanentJob, FullTimeJob, Fee, JCRef, JCManager, JCTel, LastUpdate, VacancyId, Salary1, ReportTo, Site, HoursofWork, Department, Associate, AssociateId, MoreOnFile, TargetCVs}
            rowVacanciesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVacanciesRow)
            Return rowVacanciesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByJobNumber(ByVal JobNumber As String) As VacanciesRow
            Return CType(Me.Rows.Find(New Object() {JobNumber}),VacanciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VacanciesDataTable = CType(MyBase.Clone,VacanciesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VacanciesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJobNumber = MyBase.Columns("JobNumber")
            Me.columnContactId = MyBase.Columns("ContactId")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnDisplayName = MyBase.Columns("DisplayName")
            Me.columnJobStatus = MyBase.Columns("JobStatus")
            Me.columnJobTitle = MyBase.Columns("JobTitle")
            Me.columnPermTemp = MyBase.Columns("PermTemp")
            Me.columnFullPart = MyBase.Columns("FullPart")
            Me.columnVacanciesCount = MyBase.Columns("VacanciesCount")
            Me.columnSector = MyBase.Columns("Sector")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnSalary = MyBase.Columns("Salary")
            Me.columnBenefits = MyBase.Columns("Benefits")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnVacancyType = MyBase.Columns("VacancyType")
            Me.columnVacancyDetails = MyBase.Columns("VacancyDetails")
            Me.columnKeySkills = MyBase.Columns("KeySkills")
            Me.columnPermanentJob = MyBase.Columns("PermanentJob")
            Me.columnFullTimeJob = MyBase.Columns("FullTimeJob")
            Me.columnFee = MyBase.Columns("Fee")
            Me.columnJCRef = MyBase.Columns("JCRef")
            Me.columnJCManager = MyBase.Columns("JCManager")
            Me.columnJCTel = MyBase.Columns("JCTel")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
            Me.columnVacancyId = MyBase.Columns("VacancyId")
            Me.columnSalary1 = MyBase.Columns("Salary1")
            Me.columnReportTo = MyBase.Columns("ReportTo")
            Me.columnSite = MyBase.Columns("Site")
            Me.columnHoursofWork = MyBase.Columns("HoursofWork")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnAssociate = MyBase.Columns("Associate")
            Me.columnAssociateId = MyBase.Columns("AssociateId")
            Me.columnMoreOnFile = MyBase.Columns("MoreOnFile")
            Me.columnTargetCVs = MyBase.Columns("TargetCVs")
        End Sub
        
    End Class
    
End Class
