Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CandidatesList2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RejectedOfferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejectedOffer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CandidatesList2Row
            Get
                Return CType(Me.Rows(index),CandidatesList2Row)
            End Get
        End Property
        
        Public Event CandidatesList2RowChanging As CandidatesList2RowChangeEventHandler
        
        Public Event CandidatesList2RowChanged As CandidatesList2RowChangeEventHandler
        
        Public Event CandidatesList2RowDeleting As CandidatesList2RowChangeEventHandler
        
        Public Event CandidatesList2RowDeleted As CandidatesList2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCandidatesList2Row(ByVal row As CandidatesList2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCandidatesList2Row( _
                    ByVal ShortListId As String,  _
                    ByVal JobNumber As String,  _
                    ByVal ContactId As String,  _
                    ByVal DisplayName As String,  _
                    ByVal Interested As Boolean,  _
                    ByVal NotInterested As Boolean,  _
                    ByVal CVReceived As Boolean,  _
                    ByVal CVRevised As Boolean,  _
                    ByVal CVSent As Boolean,  _
                    ByVal DateCVSent As Date,  _
                    ByVal ToBeArranged As Boolean,  _
                    ByVal Interview1 As Date,  _
                    ByVal Interviewer As String,  _
                    ByVal InterviewNumber As String,  _
                    ByVal Rejected As Boolean,  _
                    ByVal Offered As Boolean,  _
                    ByVal Accepted As Boolean,  _
                    ByVal Notes As String,  _
                    ByVal LastUpdate As Date,  _
                    ByVal UserName As String,  _
                    ByVal Withdrawn As Boolean,  _
                    ByVal StartDate As Date,  _
                    ByVal ContactSource As String,  _
                    ByVal RejectedOffer As Boolean,  _
                    ByVal UserId As String,  _
                    ByVal ClientId As String,  _
                    ByVal RegDate As Date,  _
                    ByVal Position As String,  _
                    ByVal ClientName As String,  _
                    ByVal Company As String,  _
                    ByVal CompanyId As String) As CandidatesList2Row
            Dim rowCandidatesList2Row As CandidatesList2Row = CType(Me.NewRow,CandidatesList2Row)
            Dim columnValuesArray() As Object = New Object() {ShortListId, JobNumber, ContactId, DisplayName, Interested, NotInterested, CVReceived, CVRevised, CVSent, DateCVSent, ToBeArranged, Interview1, Interviewer, InterviewNumber, Rejected, Offered, Accepted, Notes, LastUpdate, UserName, Withdrawn, StartDate, ContactSource, RejectedOffer, UserId, ClientId, RegDate, Position, ClientName, Company, CompanyId}
            rowCandidatesList2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowCandidatesList2Row)
            Return rowCandidatesList2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByShortListId(ByVal ShortListId As String) As CandidatesList2Row
            Return CType(Me.Rows.Find(New Object() {ShortListId}),CandidatesList2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CandidatesList2DataTable = CType(MyBase.Clone,CandidatesList2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CandidatesList2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShortListId = MyBase.Columns("ShortListId")
            Me.columnJobNumber = MyBase.Columns("JobNumber")
            Me.columnContactId = MyBase.Columns("ContactId")
            Me.columnDisplayName = MyBase.Columns("DisplayName")
            Me.columnInterested = MyBase.Columns("Interested")
            Me.columnNotInterested = MyBase.Columns("NotInterested")
            Me.columnCVReceived = MyBase.Columns("CVReceived")
            Me.columnCVRevised = MyBase.Columns("CVRevised")
            Me.columnCVSent = MyBase.Columns("CVSent")
            Me.columnDateCVSent = MyBase.Columns("DateCVSent")
            Me.columnToBeArranged = MyBase.Columns("ToBeArranged")
            Me.columnInterview1 = MyBase.Columns("Interview1")
            Me.columnInterviewer = MyBase.Columns("Interviewer")
            Me.columnInterviewNumber = MyBase.Columns("InterviewNumber")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnOffered = MyBase.Columns("Offered")
            Me.columnAccepted = MyBase.Columns("Accepted")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnWithdrawn = MyBase.Columns("Withdrawn")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnContactSource = MyBase.Columns("ContactSource")
            Me.columnRejectedOffer = MyBase.Columns("RejectedOffer")
            Me.columnUserId = MyBase.Columns("UserId")
            Me.columnClientId = MyBase.Columns("ClientId")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnCompanyId = MyBase.Columns("CompanyId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnShortListId = New Global.System.Data.DataColumn("ShortListId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortListId)
            Me.columnJobNumber = New Global.System.Data.DataColumn("JobNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNumber)
            Me.columnContactId = New Global.System.Data.DataColumn("ContactId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactId)
            Me.columnDisplayName = New Global.System.Data.DataColumn("DisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayName)
            Me.columnInterested = New Global.System.Data.DataColumn("Interested", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterested)
            Me.columnNotInterested = New Global.System.Data.DataColumn("NotInterested", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotInterested)
            Me.columnCVReceived = New Global.System.Data.DataColumn("CVReceived", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVReceived)
            Me.columnCVRevised = New Global.System.Data.DataColumn("CVRevised", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVRevised)
            Me.columnCVSent = New Global.System.Data.DataColumn("CVSent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVSent)
            Me.columnDateCVSent = New Global.System.Data.DataColumn("DateCVSent", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCVSent)
            Me.columnToBeArranged = New Global.System.Data.DataColumn("ToBeArranged", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToBeArranged)
            Me.columnInterview1 = New Global.System.Data.DataColumn("Interview1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterview1)
            Me.columnInterviewer = New Global.System.Data.DataColumn("Interviewer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterviewer)
            Me.columnInterviewNumber = New Global.System.Data.DataColumn("InterviewNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterviewNumber)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnOffered = New Global.System.Data.DataColumn("Offered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffered)
            Me.columnAccepted = New Global.System.Data.DataColumn("Accepted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccepted)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnLastUpdate = New Global.System.Data.DataColumn("LastUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdate)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnWithdrawn = New Global.System.Data.DataColumn("Withdrawn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithdrawn)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnContactSource = New Global.System.Data.DataColumn("ContactSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactSource)
            Me.columnRejectedOffer = New Global.System.Data.DataColumn("RejectedOffer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejectedOffer)
            Me.columnUserId = New Global.System.Data.DataColumn("UserId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserId)
            Me.columnClientId = New Global.System.Data.DataColumn("ClientId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientId)
            Me.columnRegDate = New Global.System.Data.DataColumn("RegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegDate)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnCompanyId = New Global.System.Data.DataColumn("CompanyId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnShortListId}, true))
            Me.columnShortListId.AllowDBNull = false
            Me.columnShortListId.Unique = true
            Me.columnShortListId.MaxLength = 30
            Me.columnJobNumber.MaxLength = 30
            Me.columnContactId.MaxLength = 30
            Me.columnDisplayName.MaxLength = 100
            Me.columnInterviewer.MaxLength = 30
            Me.columnInterviewNumber.MaxLength = 10
            Me.columnNotes.MaxLength = 1000
            Me.columnUserName.MaxLength = 30
            Me.columnContactSource.MaxLength = 50
            Me.columnUserId.MaxLength = 30
            Me.columnClientId.MaxLength = 30
            Me.columnPosition.MaxLength = 200
            Me.columnClientName.MaxLength = 100
            Me.columnCompany.MaxLength = 100
            Me.columnCompanyId.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCandidatesList2Row() As CandidatesList2Row
            Return CType(Me.NewRow,CandidatesList2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CandidatesList2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CandidatesList2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CandidatesList2RowChanged(Me, New CandidatesList2RowChangeEvent(CType(e.Row,CandidatesList2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CandidatesList2RowChanging(Me, New CandidatesList2RowChangeEvent(CType(e.Row,CandidatesList2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CandidatesList2RowDeleted(Me, New CandidatesList2RowChangeEvent(CType(e.Row,CandidatesList2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CandidatesList2RowDeleting(Me, New CandidatesList2RowChangeEvent(CType(e.Row,CandidatesList2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCandidatesList2Row(ByVal row As CandidatesList2Row)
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
            attribute2.FixedValue = "CandidatesList2DataTable"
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
    Partial Public Class CertificatesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCertificateId As Global.System.Data.DataColumn
        
        Private columnCertificate As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnIssuer As Global.System.Data.DataColumn
        
        Private columnIssuerReference As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Certificates"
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
        Public ReadOnly Property CertificateIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificateId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CertificateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssuerReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuerReference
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CertificatesRow
            Get
                Return CType(Me.Rows(index),CertificatesRow)
            End Get
        End Property
        
        Public Event CertificatesRowChanging As CertificatesRowChangeEventHandler
        
        Public Event CertificatesRowChanged As CertificatesRowChangeEventHandler
        
        Public Event CertificatesRowDeleting As CertificatesRowChangeEventHandler
        
        Public Event CertificatesRowDeleted As CertificatesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCertificatesRow(ByVal row As CertificatesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCertificatesRow(ByVal CertificateId As String, ByVal Certificate As String, ByVal Description As String, ByVal Issuer As String, ByVal IssuerReference As String) As CertificatesRow
            Dim rowCertificatesRow As CertificatesRow = CType(Me.NewRow,CertificatesRow)
            Dim columnValuesArray() As Object = New Object() {CertificateId, Certificate, Description, Issuer, IssuerReference}
            rowCertificatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCertificatesRow)
            Return rowCertificatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCertificateId(ByVal CertificateId As String) As CertificatesRow
            Return CType(Me.Rows.Find(New Object() {CertificateId}),CertificatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CertificatesDataTable = CType(MyBase.Clone,CertificatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CertificatesDataTable
        End Function
        
    End Class
    
End Class
