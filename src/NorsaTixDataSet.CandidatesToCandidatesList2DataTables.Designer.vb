Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CandidatesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Currency3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nationality2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationality2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoticePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoticePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastupdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastupdate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CandidatesRow
            Get
                Return CType(Me.Rows(index),CandidatesRow)
            End Get
        End Property
        
        Public Event CandidatesRowChanging As CandidatesRowChangeEventHandler
        
        Public Event CandidatesRowChanged As CandidatesRowChangeEventHandler
        
        Public Event CandidatesRowDeleting As CandidatesRowChangeEventHandler
        
        Public Event CandidatesRowDeleted As CandidatesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCandidatesRow(ByVal row As CandidatesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCandidatesRow( _
                    ByVal ContactId As String,  _
                    ByVal Descriptor As Integer,  _
                    ByVal DoB As Date,  _
                    ByVal NINumber As String,  _
                    ByVal Nationality As String,  _
                    ByVal WorkPermitRequired As Boolean,  _
                    ByVal Availability As Date,  _
                    ByVal DriveLicence As Boolean,  _
                    ByVal CanRelocate As Boolean,  _
                    ByVal RefsChecked As Boolean,  _
                    ByVal Placed As Boolean,  _
                    ByVal PermanentJob As String,  _
                    ByVal FullTimeJob As String,  _
                    ByVal SubLocation As String,  _
                    ByVal PositionWanted As String,  _
                    ByVal SectorWanted As String,  _
                    ByVal SalaryWanted As Integer,  _
                    ByVal JobType As String,  _
                    ByVal CurrentSalary As Integer,  _
                    ByVal ReasonDeclined As String,  _
                    ByVal StartDate As Date,  _
                    ByVal StartingSalary As String,  _
                    ByVal SegmentWanted As String,  _
                    ByVal HasCSCS As Boolean,  _
                    ByVal CSCSNo As String,  _
                    ByVal HasWorkPermit As Boolean,  _
                    ByVal PayRollNo As String,  _
                    ByVal RejectedKQ As Boolean,  _
                    ByVal RejectedComp As Boolean,  _
                    ByVal InvitedToAC As Boolean,  _
                    ByVal Benefits As String,  _
                    ByVal IsContractor As Boolean,  _
                    ByVal LocationWanted As String,  _
                    ByVal Currency1 As String,  _
                    ByVal Currency2 As String,  _
                    ByVal Currency3 As String,  _
                    ByVal Nationality2 As String,  _
                    ByVal NoticePeriod As String,  _
                    ByVal Lastupdate As Date) As CandidatesRow
            Dim rowCandidatesRow As CandidatesRow = CType(Me.NewRow,CandidatesRow)
            Dim columnValuesArray() As Object = New Object() {ContactId, Descriptor, DoB, NINumber, Nationality, WorkPermitRequired, Availability, DriveLicence, CanRelocate, RefsChecked, Placed, PermanentJob, FullTimeJob, SubLocation, PositionWanted, SectorWanted, SalaryWanted, JobType, CurrentSalary, ReasonDeclined, StartDate, StartingSalary, SegmentWanted, HasCSCS, CSCSNo, HasWorkPermit, PayRollNo, RejectedKQ, RejectedComp, InvitedToAC, Benefits, IsContractor, LocationWanted, Currency1, Currency2, Currency3, Nationality2, NoticePeriod, Lastupdate}
            rowCandidatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCandidatesRow)
            Return rowCandidatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContactId(ByVal ContactId As String) As CandidatesRow
            Return CType(Me.Rows.Find(New Object() {ContactId}),CandidatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CandidatesDataTable = CType(MyBase.Clone,CandidatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CandidatesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContactId = MyBase.Columns("ContactId")
            Me.columnDescriptor = MyBase.Columns("Descriptor")
            Me.columnDoB = MyBase.Columns("DoB")
            Me.columnNINumber = MyBase.Columns("NINumber")
            Me.columnNationality = MyBase.Columns("Nationality")
            Me.columnWorkPermitRequired = MyBase.Columns("WorkPermitRequired")
            Me.columnAvailability = MyBase.Columns("Availability")
            Me.columnDriveLicence = MyBase.Columns("DriveLicence")
            Me.columnCanRelocate = MyBase.Columns("CanRelocate")
            Me.columnRefsChecked = MyBase.Columns("RefsChecked")
            Me.columnPlaced = MyBase.Columns("Placed")
            Me.columnPermanentJob = MyBase.Columns("PermanentJob")
            Me.columnFullTimeJob = MyBase.Columns("FullTimeJob")
            Me.columnSubLocation = MyBase.Columns("SubLocation")
            Me.columnPositionWanted = MyBase.Columns("PositionWanted")
            Me.columnSectorWanted = MyBase.Columns("SectorWanted")
            Me.columnSalaryWanted = MyBase.Columns("SalaryWanted")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnCurrentSalary = MyBase.Columns("CurrentSalary")
            Me.columnReasonDeclined = MyBase.Columns("ReasonDeclined")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnStartingSalary = MyBase.Columns("StartingSalary")
            Me.columnSegmentWanted = MyBase.Columns("SegmentWanted")
            Me.columnHasCSCS = MyBase.Columns("HasCSCS")
            Me.columnCSCSNo = MyBase.Columns("CSCSNo")
            Me.columnHasWorkPermit = MyBase.Columns("HasWorkPermit")
            Me.columnPayRollNo = MyBase.Columns("PayRollNo")
            Me.columnRejectedKQ = MyBase.Columns("RejectedKQ")
            Me.columnRejectedComp = MyBase.Columns("RejectedComp")
            Me.columnInvitedToAC = MyBase.Columns("InvitedToAC")
            Me.columnBenefits = MyBase.Columns("Benefits")
            Me.columnIsContractor = MyBase.Columns("IsContractor")
            Me.columnLocationWanted = MyBase.Columns("LocationWanted")
            Me.columnCurrency1 = MyBase.Columns("Currency1")
            Me.columnCurrency2 = MyBase.Columns("Currency2")
            Me.columnCurrency3 = MyBase.Columns("Currency3")
            Me.columnNationality2 = MyBase.Columns("Nationality2")
            Me.columnNoticePeriod = MyBase.Columns("NoticePeriod")
            Me.columnLastupdate = MyBase.Columns("Lastupdate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContactId = New Global.System.Data.DataColumn("ContactId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactId)
            Me.columnDescriptor = New Global.System.Data.DataColumn("Descriptor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptor)
            Me.columnDoB = New Global.System.Data.DataColumn("DoB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoB)
            Me.columnNINumber = New Global.System.Data.DataColumn("NINumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNINumber)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnWorkPermitRequired = New Global.System.Data.DataColumn("WorkPermitRequired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPermitRequired)
            Me.columnAvailability = New Global.System.Data.DataColumn("Availability", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailability)
            Me.columnDriveLicence = New Global.System.Data.DataColumn("DriveLicence", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriveLicence)
            Me.columnCanRelocate = New Global.System.Data.DataColumn("CanRelocate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanRelocate)
            Me.columnRefsChecked = New Global.System.Data.DataColumn("RefsChecked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefsChecked)
            Me.columnPlaced = New Global.System.Data.DataColumn("Placed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaced)
            Me.columnPermanentJob = New Global.System.Data.DataColumn("PermanentJob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermanentJob)
            Me.columnFullTimeJob = New Global.System.Data.DataColumn("FullTimeJob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullTimeJob)
            Me.columnSubLocation = New Global.System.Data.DataColumn("SubLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLocation)
            Me.columnPositionWanted = New Global.System.Data.DataColumn("PositionWanted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPositionWanted)
            Me.columnSectorWanted = New Global.System.Data.DataColumn("SectorWanted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorWanted)
            Me.columnSalaryWanted = New Global.System.Data.DataColumn("SalaryWanted", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryWanted)
            Me.columnJobType = New Global.System.Data.DataColumn("JobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobType)
            Me.columnCurrentSalary = New Global.System.Data.DataColumn("CurrentSalary", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentSalary)
            Me.columnReasonDeclined = New Global.System.Data.DataColumn("ReasonDeclined", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReasonDeclined)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnStartingSalary = New Global.System.Data.DataColumn("StartingSalary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartingSalary)
            Me.columnSegmentWanted = New Global.System.Data.DataColumn("SegmentWanted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegmentWanted)
            Me.columnHasCSCS = New Global.System.Data.DataColumn("HasCSCS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasCSCS)
            Me.columnCSCSNo = New Global.System.Data.DataColumn("CSCSNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSCSNo)
            Me.columnHasWorkPermit = New Global.System.Data.DataColumn("HasWorkPermit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasWorkPermit)
            Me.columnPayRollNo = New Global.System.Data.DataColumn("PayRollNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRollNo)
            Me.columnRejectedKQ = New Global.System.Data.DataColumn("RejectedKQ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejectedKQ)
            Me.columnRejectedComp = New Global.System.Data.DataColumn("RejectedComp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejectedComp)
            Me.columnInvitedToAC = New Global.System.Data.DataColumn("InvitedToAC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitedToAC)
            Me.columnBenefits = New Global.System.Data.DataColumn("Benefits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenefits)
            Me.columnIsContractor = New Global.System.Data.DataColumn("IsContractor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsContractor)
            Me.columnLocationWanted = New Global.System.Data.DataColumn("LocationWanted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationWanted)
            Me.columnCurrency1 = New Global.System.Data.DataColumn("Currency1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency1)
            Me.columnCurrency2 = New Global.System.Data.DataColumn("Currency2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency2)
            Me.columnCurrency3 = New Global.System.Data.DataColumn("Currency3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency3)
            Me.columnNationality2 = New Global.System.Data.DataColumn("Nationality2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality2)
            Me.columnNoticePeriod = New Global.System.Data.DataColumn("NoticePeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoticePeriod)
            Me.columnLastupdate = New Global.System.Data.DataColumn("Lastupdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastupdate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContactId}, true))
            Me.columnContactId.AllowDBNull = false
            Me.columnContactId.Unique = true
            Me.columnContactId.MaxLength = 30
            Me.columnNINumber.MaxLength = 25
            Me.columnNationality.MaxLength = 50
            Me.columnPermanentJob.MaxLength = 25
            Me.columnFullTimeJob.MaxLength = 25
            Me.columnSubLocation.MaxLength = 50
            Me.columnPositionWanted.MaxLength = 250
            Me.columnSectorWanted.MaxLength = 50
            Me.columnJobType.MaxLength = 25
            Me.columnReasonDeclined.MaxLength = 250
            Me.columnStartingSalary.MaxLength = 25
            Me.columnSegmentWanted.MaxLength = 50
            Me.columnCSCSNo.MaxLength = 30
            Me.columnPayRollNo.MaxLength = 25
            Me.columnBenefits.MaxLength = 300
            Me.columnLocationWanted.MaxLength = 100
            Me.columnCurrency1.MaxLength = 20
            Me.columnCurrency2.MaxLength = 20
            Me.columnCurrency3.MaxLength = 20
            Me.columnNationality2.MaxLength = 100
            Me.columnNoticePeriod.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCandidatesRow() As CandidatesRow
            Return CType(Me.NewRow,CandidatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CandidatesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CandidatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CandidatesRowChangedEvent) Is Nothing) Then
                RaiseEvent CandidatesRowChanged(Me, New CandidatesRowChangeEvent(CType(e.Row,CandidatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CandidatesRowChangingEvent) Is Nothing) Then
                RaiseEvent CandidatesRowChanging(Me, New CandidatesRowChangeEvent(CType(e.Row,CandidatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CandidatesRowDeletedEvent) Is Nothing) Then
                RaiseEvent CandidatesRowDeleted(Me, New CandidatesRowChangeEvent(CType(e.Row,CandidatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CandidatesRowDeletingEvent) Is Nothing) Then
                RaiseEvent CandidatesRowDeleting(Me, New CandidatesRowChangeEvent(CType(e.Row,CandidatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCandidatesRow(ByVal row As CandidatesRow)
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
            attribute2.FixedValue = "CandidatesDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CandidatesList2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnShortListId As Global.System.Data.DataColumn
        
        Private columnJobNumber As Global.System.Data.DataColumn
        
        Private columnContactId As Global.System.Data.DataColumn
        
        Private columnDisplayName As Global.System.Data.DataColumn
        
        Private columnInterested As Global.System.Data.DataColumn
        
        Private columnNotInterested As Global.System.Data.DataColumn
        
        Private columnCVReceived As Global.System.Data.DataColumn
        
        Private columnCVRevised As Global.System.Data.DataColumn
        
        Private columnCVSent As Global.System.Data.DataColumn
        
        Private columnDateCVSent As Global.System.Data.DataColumn
        
        Private columnToBeArranged As Global.System.Data.DataColumn
        
        Private columnInterview1 As Global.System.Data.DataColumn
        
        Private columnInterviewer As Global.System.Data.DataColumn
        
        Private columnInterviewNumber As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        Private columnOffered As Global.System.Data.DataColumn
        
        Private columnAccepted As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnLastUpdate As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnWithdrawn As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnContactSource As Global.System.Data.DataColumn
        
        Private columnRejectedOffer As Global.System.Data.DataColumn
        
        Private columnUserId As Global.System.Data.DataColumn
        
        Private columnClientId As Global.System.Data.DataColumn
        
        Private columnRegDate As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnClientName As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnCompanyId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CandidatesList2"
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
        Public ReadOnly Property ShortListIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortListId
            End Get
        End Property
        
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
        Public ReadOnly Property DisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InterestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotInterestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotInterested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVReceived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVRevisedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVRevised
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVSentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVSent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCVSentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCVSent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToBeArrangedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToBeArranged
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Interview1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterview1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InterviewerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterviewer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InterviewNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterviewNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OfferedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
    End Class
    
End Class
