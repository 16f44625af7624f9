Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent UsersRowChanging(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent UsersRowDeleted(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent UsersRowDeleting(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUsersRow(ByVal row As UsersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As NorsaTixDataSet = New NorsaTixDataSet()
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
            attribute2.FixedValue = "UsersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        
        Private columnSector As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnRegDate As Global.System.Data.DataColumn
        
        Private columnVacancyType As Global.System.Data.DataColumn
        
        Private columnVacancyDetails As Global.System.Data.DataColumn
        
        Private columnKeySkills As Global.System.Data.DataColumn
        
        Private columnPermanentJob As Global.System.Data.DataColumn
        
        Private columnLastUpdate As Global.System.Data.DataColumn
        
        Private columnPermTemp As Global.System.Data.DataColumn
        
        Private columnFullPart As Global.System.Data.DataColumn
        
        Private columnVacanciesCount As Global.System.Data.DataColumn
        
        Private columnSalary As Global.System.Data.DataColumn
        
        Private columnSalary1 As Global.System.Data.DataColumn
        
        Private columnBenefits As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnFullTimeJob As Global.System.Data.DataColumn
        
        Private columnFee As Global.System.Data.DataColumn
        
        Private columnJCRef As Global.System.Data.DataColumn
        
        Private columnJCManager As Global.System.Data.DataColumn
        
        Private columnJCTel As Global.System.Data.DataColumn
        
        Private columnVacancyId As Global.System.Data.DataColumn
        
        Private columnReportTo As Global.System.Data.DataColumn
        
        Private columnSite As Global.System.Data.DataColumn
        
        Private columnHoursofWork As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnMoreOnFile As Global.System.Data.DataColumn
        
        Private columnGridEast As Global.System.Data.DataColumn
        
        Private columnGridNorth As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnSegment As Global.System.Data.DataColumn
        
        Private columnTargetCVs As Global.System.Data.DataColumn
        
        Private columnPostcode As Global.System.Data.DataColumn
        
        Private columnPaymentTerms As Global.System.Data.DataColumn
        
        Private columnRebatePeriod As Global.System.Data.DataColumn
        
        Private columnUserId As Global.System.Data.DataColumn
        
        Private columnHasSkills As Global.System.Data.DataColumn
        
        Private columnDistance As Global.System.Data.DataColumn
        
        Private columnUserReference As Global.System.Data.DataColumn
        
        Private columnCurrency1 As Global.System.Data.DataColumn
        
        Private columnCurrency2 As Global.System.Data.DataColumn
        
        Private columnCompanyId As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property LastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdate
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
        Public ReadOnly Property SalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Salary1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalary1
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
        Public ReadOnly Property VacancyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacancyId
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
        Public ReadOnly Property MoreOnFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoreOnFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GridEastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGridEast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GridNorthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGridNorth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SegmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TargetCVsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTargetCVs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RebatePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebatePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserId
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
        Public ReadOnly Property UserReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Currency1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Currency2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyId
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
        Public Overloads Function AddVacanciesRow( _
                    ByVal JobNumber As String,  _
                    ByVal ContactId As String,  _
                    ByVal Status As Integer,  _
                    ByVal UserName As String,  _
                    ByVal DisplayName As String,  _
                    ByVal JobStatus As String,  _
                    ByVal JobTitle As String,  _
                    ByVal Sector As String,  _
                    ByVal Company As String,  _
                    ByVal Location As String,  _
                    ByVal RegDate As Date,  _
                    ByVal VacancyType As String,  _
                    ByVal VacancyDetails As String,  _
                    ByVal KeySkills As String,  _
                    ByVal PermanentJob As String,  _
                    ByVal LastUpdate As Date,  _
                    ByVal PermTemp As Boolean,  _
                    ByVal FullPart As Boolean,  _
                    ByVal VacanciesCount As String,  _
                    ByVal Salary As Integer,  _
                    ByVal Salary1 As Integer,  _
                    ByVal Benefits As String,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal FullTimeJob As String,  _
                    ByVal Fee As String,  _
                    ByVal JCRef As String,  _
                    ByVal JCManager As String,  _
                    ByVal JCTel As String,  _
                    ByVal VacancyId As Integer,  _
                    ByVal ReportTo As String,  _
                    ByVal Site As String,  _
                    ByVal HoursofWork As String,  _
                    ByVal Department As String,  _
                    ByVal MoreOnFile As Boolean,  _
                    ByVal GridEast As Integer,  _
                    ByVal GridNorth As Integer,  _
                    ByVal Longitude As Double,  _
                    ByVal Latitude As Double,  _
                    ByVal Segment As String,  _
                    ByVal TargetCVs As Integer,  _
                    ByVal Postcode As String,  _
                    ByVal PaymentTerms As Integer,  _
                    ByVal RebatePeriod As String,  _
                    ByVal UserId As String,  _
                    ByVal HasSkills As Boolean,  _
                    ByVal Distance As Integer,  _
                    ByVal UserReference As String,  _
                    ByVal Currency1 As String,  _
                    ByVal Currency2 As String,  _
                    ByVal CompanyId As String) As VacanciesRow
            Dim rowVacanciesRow As VacanciesRow = CType(Me.NewRow,VacanciesRow)
            Dim columnValuesArray() As Object = New Object() {JobNumber, ContactId, Status, UserName, DisplayName, JobStatus, JobTitle, Sector, Company, Location, RegDate, VacancyType, VacancyDetails, KeySkills, PermanentJob, LastUpdate, PermTemp, FullPart, VacanciesCount, Salary, Salary1, Benefits, StartDate, EndDate, FullTimeJob, Fee, JCRef, JCManager, JCTel, VacancyId, ReportTo, Site, HoursofWork, Department, MoreOnFile, GridEast, GridNorth, Longitude, Latitude, Segment, TargetCVs, Postcode, PaymentTerms, RebatePeriod, UserId, HasSkills, Distance, UserReference, Currency1, Currency2, CompanyId}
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
            Return New VacanciesDataTable()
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
            Me.columnSector = MyBase.Columns("Sector")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnVacancyType = MyBase.Columns("VacancyType")
            Me.columnVacancyDetails = MyBase.Columns("VacancyDetails")
            Me.columnKeySkills = MyBase.Columns("KeySkills")
            Me.columnPermanentJob = MyBase.Columns("PermanentJob")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
            Me.columnPermTemp = MyBase.Columns("PermTemp")
            Me.columnFullPart = MyBase.Columns("FullPart")
            Me.columnVacanciesCount = MyBase.Columns("VacanciesCount")
            Me.columnSalary = MyBase.Columns("Salary")
            Me.columnSalary1 = MyBase.Columns("Salary1")
            Me.columnBenefits = MyBase.Columns("Benefits")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnFullTimeJob = MyBase.Columns("FullTimeJob")
            Me.columnFee = MyBase.Columns("Fee")
            Me.columnJCRef = MyBase.Columns("JCRef")
            Me.columnJCManager = MyBase.Columns("JCManager")
            Me.columnJCTel = MyBase.Columns("JCTel")
            Me.columnVacancyId = MyBase.Columns("VacancyId")
            Me.columnReportTo = MyBase.Columns("ReportTo")
            Me.columnSite = MyBase.Columns("Site")
            Me.columnHoursofWork = MyBase.Columns("HoursofWork")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnMoreOnFile = MyBase.Columns("MoreOnFile")
            Me.columnGridEast = MyBase.Columns("GridEast")
            Me.columnGridNorth = MyBase.Columns("GridNorth")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnSegment = MyBase.Columns("Segment")
            Me.columnTargetCVs = MyBase.Columns("TargetCVs")
            Me.columnPostcode = MyBase.Columns("Postcode")
            Me.columnPaymentTerms = MyBase.Columns("PaymentTerms")
            Me.columnRebatePeriod = MyBase.Columns("RebatePeriod")
            Me.columnUserId = MyBase.Columns("UserId")
            Me.columnHasSkills = MyBase.Columns("HasSkills")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnUserReference = MyBase.Columns("UserReference")
            Me.columnCurrency1 = MyBase.Columns("Currency1")
            Me.columnCurrency2 = MyBase.Columns("Currency2")
            Me.columnCompanyId = MyBase.Columns("CompanyId")
        End Sub
        
    End Class
    
End Class
