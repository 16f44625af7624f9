Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CandidateRefsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GTCCheckedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGTCCheckedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L99CheckedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL99CheckedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ref1SentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef1SentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ref1ReceivedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef1ReceivedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ref1StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef1Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ref2SentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef2SentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ref2ReceivedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef2ReceivedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ref2StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef2Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkPermitRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkPermitRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkPermitExpiresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkPermitExpires
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkPermitRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkPermitRequired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PassportNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassportNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CandidateRefsRow
            Get
                Return CType(Me.Rows(index),CandidateRefsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCandidateRefsRow(ByVal row As CandidateRefsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCandidateRefsRow( _
                    ByVal RefsId As String,  _
                    ByVal CRBNo As String,  _
                    ByVal CRBSentDate As Date,  _
                    ByVal CRBIssuedDate As Date,  _
                    ByVal CRBExpiryDate As Date,  _
                    ByVal GTCCheckedDate As Date,  _
                    ByVal L99CheckedDate As Date,  _
                    ByVal Ref1SentDate As Date,  _
                    ByVal Ref1ReceivedDate As Date,  _
                    ByVal Ref1Status As String,  _
                    ByVal Ref2SentDate As Date,  _
                    ByVal Ref2ReceivedDate As Date,  _
                    ByVal Ref2Status As String,  _
                    ByVal IDNo As String,  _
                    ByVal WorkPermitRef As String,  _
                    ByVal WorkPermitExpires As Date,  _
                    ByVal WorkPermitRequired As Boolean,  _
                    ByVal PassportNo As String,  _
                    ByVal LastUpdate As Date) As CandidateRefsRow
            Dim rowCandidateRefsRow As CandidateRefsRow = CType(Me.NewRow,CandidateRefsRow)
            Dim columnValuesArray() As Object = New Object() {RefsId, CRBNo, CRBSentDate, CRBIssuedDate, CRBExpiryDate, GTCCheckedDate, L99CheckedDate, Ref1SentDate, Ref1ReceivedDate, Ref1Status, Ref2SentDate, Ref2ReceivedDate, Ref2Status, IDNo, WorkPermitRef, WorkPermitExpires, WorkPermitRequired, PassportNo, LastUpdate}
            rowCandidateRefsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCandidateRefsRow)
            Return rowCandidateRefsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRefsId(ByVal RefsId As String) As CandidateRefsRow
            Return CType(Me.Rows.Find(New Object() {RefsId}),CandidateRefsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CandidateRefsDataTable = CType(MyBase.Clone,CandidateRefsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CandidateRefsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRefsId = MyBase.Columns("RefsId")
            Me.columnCRBNo = MyBase.Columns("CRBNo")
            Me.columnCRBSentDate = MyBase.Columns("CRBSentDate")
            Me.columnCRBIssuedDate = MyBase.Columns("CRBIssuedDate")
            Me.columnCRBExpiryDate = MyBase.Columns("CRBExpiryDate")
            Me.columnGTCCheckedDate = MyBase.Columns("GTCCheckedDate")
            Me.columnL99CheckedDate = MyBase.Columns("L99CheckedDate")
            Me.columnRef1SentDate = MyBase.Columns("Ref1SentDate")
            Me.columnRef1ReceivedDate = MyBase.Columns("Ref1ReceivedDate")
            Me.columnRef1Status = MyBase.Columns("Ref1Status")
            Me.columnRef2SentDate = MyBase.Columns("Ref2SentDate")
            Me.columnRef2ReceivedDate = MyBase.Columns("Ref2ReceivedDate")
            Me.columnRef2Status = MyBase.Columns("Ref2Status")
            Me.columnIDNo = MyBase.Columns("IDNo")
            Me.columnWorkPermitRef = MyBase.Columns("WorkPermitRef")
            Me.columnWorkPermitExpires = MyBase.Columns("WorkPermitExpires")
            Me.columnWorkPermitRequired = MyBase.Columns("WorkPermitRequired")
            Me.columnPassportNo = MyBase.Columns("PassportNo")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRefsId = New Global.System.Data.DataColumn("RefsId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefsId)
            Me.columnCRBNo = New Global.System.Data.DataColumn("CRBNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRBNo)
            Me.columnCRBSentDate = New Global.System.Data.DataColumn("CRBSentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRBSentDate)
            Me.columnCRBIssuedDate = New Global.System.Data.DataColumn("CRBIssuedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRBIssuedDate)
            Me.columnCRBExpiryDate = New Global.System.Data.DataColumn("CRBExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRBExpiryDate)
            Me.columnGTCCheckedDate = New Global.System.Data.DataColumn("GTCCheckedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGTCCheckedDate)
            Me.columnL99CheckedDate = New Global.System.Data.DataColumn("L99CheckedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL99CheckedDate)
            Me.columnRef1SentDate = New Global.System.Data.DataColumn("Ref1SentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef1SentDate)
            Me.columnRef1ReceivedDate = New Global.System.Data.DataColumn("Ref1ReceivedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef1ReceivedDate)
            Me.columnRef1Status = New Global.System.Data.DataColumn("Ref1Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef1Status)
            Me.columnRef2SentDate = New Global.System.Data.DataColumn("Ref2SentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef2SentDate)
            Me.columnRef2ReceivedDate = New Global.System.Data.DataColumn("Ref2ReceivedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef2ReceivedDate)
            Me.columnRef2Status = New Global.System.Data.DataColumn("Ref2Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef2Status)
            Me.columnIDNo = New Global.System.Data.DataColumn("IDNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNo)
            Me.columnWorkPermitRef = New Global.System.Data.DataColumn("WorkPermitRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPermitRef)
            Me.columnWorkPermitExpires = New Global.System.Data.DataColumn("WorkPermitExpires", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPermitExpires)
            Me.columnWorkPermitRequired = New Global.System.Data.DataColumn("WorkPermitRequired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPermitRequired)
            Me.columnPassportNo = New Global.System.Data.DataColumn("PassportNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassportNo)
            Me.columnLastUpdate = New Global.System.Data.DataColumn("LastUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRefsId}, true))
            Me.columnRefsId.AllowDBNull = false
            Me.columnRefsId.Unique = true
            Me.columnRefsId.MaxLength = 30
            Me.columnCRBNo.MaxLength = 30
            Me.columnRef1Status.MaxLength = 20
            Me.columnRef2Status.MaxLength = 20
            Me.columnIDNo.MaxLength = 30
            Me.columnWorkPermitRef.MaxLength = 30
            Me.columnPassportNo.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCandidateRefsRow() As CandidateRefsRow
            Return CType(Me.NewRow,CandidateRefsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CandidateRefsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CandidateRefsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CandidateRefsRowChangedEvent) Is Nothing) Then
                RaiseEvent CandidateRefsRowChanged(Me, New CandidateRefsRowChangeEvent(CType(e.Row,CandidateRefsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CandidateRefsRowChangingEvent) Is Nothing) Then
                RaiseEvent CandidateRefsRowChanging(Me, New CandidateRefsRowChangeEvent(CType(e.Row,CandidateRefsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CandidateRefsRowDeletedEvent) Is Nothing) Then
                RaiseEvent CandidateRefsRowDeleted(Me, New CandidateRefsRowChangeEvent(CType(e.Row,CandidateRefsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CandidateRefsRowDeletingEvent) Is Nothing) Then
                RaiseEvent CandidateRefsRowDeleting(Me, New CandidateRefsRowChangeEvent(CType(e.Row,CandidateRefsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCandidateRefsRow(ByVal row As CandidateRefsRow)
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
            attribute2.FixedValue = "CandidateRefsDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CandidatesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnContactId As Global.System.Data.DataColumn
        
        Private columnDescriptor As Global.System.Data.DataColumn
        
        Private columnDoB As Global.System.Data.DataColumn
        
        Private columnNINumber As Global.System.Data.DataColumn
        
        Private columnNationality As Global.System.Data.DataColumn
        
        Private columnWorkPermitRequired As Global.System.Data.DataColumn
        
        Private columnAvailability As Global.System.Data.DataColumn
        
        Private columnDriveLicence As Global.System.Data.DataColumn
        
        Private columnCanRelocate As Global.System.Data.DataColumn
        
        Private columnRefsChecked As Global.System.Data.DataColumn
        
        Private columnPlaced As Global.System.Data.DataColumn
        
        Private columnPermanentJob As Global.System.Data.DataColumn
        
        Private columnFullTimeJob As Global.System.Data.DataColumn
        
        Private columnSubLocation As Global.System.Data.DataColumn
        
        Private columnPositionWanted As Global.System.Data.DataColumn
        
        Private columnSectorWanted As Global.System.Data.DataColumn
        
        Private columnSalaryWanted As Global.System.Data.DataColumn
        
        Private columnJobType As Global.System.Data.DataColumn
        
        Private columnCurrentSalary As Global.System.Data.DataColumn
        
        Private columnReasonDeclined As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnStartingSalary As Global.System.Data.DataColumn
        
        Private columnSegmentWanted As Global.System.Data.DataColumn
        
        Private columnHasCSCS As Global.System.Data.DataColumn
        
        Private columnCSCSNo As Global.System.Data.DataColumn
        
        Private columnHasWorkPermit As Global.System.Data.DataColumn
        
        Private columnPayRollNo As Global.System.Data.DataColumn
        
        Private columnRejectedKQ As Global.System.Data.DataColumn
        
        Private columnRejectedComp As Global.System.Data.DataColumn
        
        Private columnInvitedToAC As Global.System.Data.DataColumn
        
        Private columnBenefits As Global.System.Data.DataColumn
        
        Private columnIsContractor As Global.System.Data.DataColumn
        
        Private columnLocationWanted As Global.System.Data.DataColumn
        
        Private columnCurrency1 As Global.System.Data.DataColumn
        
        Private columnCurrency2 As Global.System.Data.DataColumn
        
        Private columnCurrency3 As Global.System.Data.DataColumn
        
        Private columnNationality2 As Global.System.Data.DataColumn
        
        Private columnNoticePeriod As Global.System.Data.DataColumn
        
        Private columnLastupdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Candidates"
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
        Public ReadOnly Property DoBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NINumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNINumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NationalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkPermitRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkPermitRequired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvailabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvailability
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriveLicenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriveLicence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanRelocateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanRelocate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefsCheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefsChecked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaced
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
        Public ReadOnly Property SubLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLocation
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
        Public ReadOnly Property SalaryWantedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalaryWanted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrentSalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReasonDeclinedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReasonDeclined
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartingSalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartingSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SegmentWantedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegmentWanted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HasCSCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasCSCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSCSNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSCSNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HasWorkPermitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasWorkPermit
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BenefitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenefits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsContractorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsContractor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationWantedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationWanted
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
        
    End Class
    
End Class
