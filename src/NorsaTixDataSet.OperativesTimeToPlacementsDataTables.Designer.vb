Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OperativesTimeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnContractId = New Global.System.Data.DataColumn("ContractId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractId)
            Me.columnOperativeId = New Global.System.Data.DataColumn("OperativeId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperativeId)
            Me.columnJobTitle = New Global.System.Data.DataColumn("JobTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTitle)
            Me.columnWeekEnding = New Global.System.Data.DataColumn("WeekEnding", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekEnding)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnMon = New Global.System.Data.DataColumn("Mon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon)
            Me.columnTue = New Global.System.Data.DataColumn("Tue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTue)
            Me.columnWed = New Global.System.Data.DataColumn("Wed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWed)
            Me.columnThu = New Global.System.Data.DataColumn("Thu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThu)
            Me.columnFri = New Global.System.Data.DataColumn("Fri", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFri)
            Me.columnSat = New Global.System.Data.DataColumn("Sat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSat)
            Me.columnSun = New Global.System.Data.DataColumn("Sun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSun)
            Me.columnPayrollNo = New Global.System.Data.DataColumn("PayrollNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollNo)
            Me.columnPAYE = New Global.System.Data.DataColumn("PAYE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYE)
            Me.columnMobileTel = New Global.System.Data.DataColumn("MobileTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileTel)
            Me.columnBasicPay = New Global.System.Data.DataColumn("BasicPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasicPay)
            Me.columnBasicCharge = New Global.System.Data.DataColumn("BasicCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasicCharge)
            Me.columnBasicHours = New Global.System.Data.DataColumn("BasicHours", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasicHours)
            Me.columnOT1Pay = New Global.System.Data.DataColumn("OT1Pay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1Pay)
            Me.columnOT1Charge = New Global.System.Data.DataColumn("OT1Charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1Charge)
            Me.columnOT1Hours = New Global.System.Data.DataColumn("OT1Hours", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1Hours)
            Me.columnOT2Pay = New Global.System.Data.DataColumn("OT2Pay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2Pay)
            Me.columnOT2Charge = New Global.System.Data.DataColumn("OT2Charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2Charge)
            Me.columnOT2Hours = New Global.System.Data.DataColumn("OT2Hours", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2Hours)
            Me.columnOT3Pay = New Global.System.Data.DataColumn("OT3Pay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3Pay)
            Me.columnOT3Charge = New Global.System.Data.DataColumn("OT3Charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3Charge)
            Me.columnOT3Hours = New Global.System.Data.DataColumn("OT3Hours", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3Hours)
            Me.columnTimeSheetNo = New Global.System.Data.DataColumn("TimeSheetNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeSheetNo)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            Me.columnLastupdate = New Global.System.Data.DataColumn("Lastupdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastupdate)
            Me.columnDayPremium = New Global.System.Data.DataColumn("DayPremium", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayPremium)
            Me.columnOperativeName = New Global.System.Data.DataColumn("OperativeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperativeName)
            Me.columnPayRollNotes = New Global.System.Data.DataColumn("PayRollNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRollNotes)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnHoursOfWork = New Global.System.Data.DataColumn("HoursOfWork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoursOfWork)
            Me.columnPaymentMade = New Global.System.Data.DataColumn("PaymentMade", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentMade)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnId.MaxLength = 30
            Me.columnContractId.MaxLength = 30
            Me.columnOperativeId.MaxLength = 30
            Me.columnJobTitle.MaxLength = 250
            Me.columnNotes.MaxLength = 1000
            Me.columnPayrollNo.MaxLength = 25
            Me.columnPAYE.MaxLength = 25
            Me.columnMobileTel.MaxLength = 25
            Me.columnTimeSheetNo.MaxLength = 25
            Me.columnSiteName.MaxLength = 25
            Me.columnOperativeName.MaxLength = 30
            Me.columnPayRollNotes.MaxLength = 100
            Me.columnHoursOfWork.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOperativesTimeRow() As OperativesTimeRow
            Return CType(Me.NewRow,OperativesTimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OperativesTimeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OperativesTimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OperativesTimeRowChanged(Me, New OperativesTimeRowChangeEvent(CType(e.Row,OperativesTimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OperativesTimeRowChanging(Me, New OperativesTimeRowChangeEvent(CType(e.Row,OperativesTimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OperativesTimeRowDeleted(Me, New OperativesTimeRowChangeEvent(CType(e.Row,OperativesTimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OperativesTimeRowDeleting(Me, New OperativesTimeRowChangeEvent(CType(e.Row,OperativesTimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOperativesTimeRow(ByVal row As OperativesTimeRow)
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
            attribute2.FixedValue = "OperativesTimeDataTable"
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
    Partial Public Class PlacementsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPlacementId As Global.System.Data.DataColumn
        
        Private columnCandFirstName As Global.System.Data.DataColumn
        
        Private columnCandLastName As Global.System.Data.DataColumn
        
        Private columnDisplayName As Global.System.Data.DataColumn
        
        Private columnContactId As Global.System.Data.DataColumn
        
        Private columnClientName As Global.System.Data.DataColumn
        
        Private columnClientId As Global.System.Data.DataColumn
        
        Private columnUsername As Global.System.Data.DataColumn
        
        Private columnVacancyId As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnWorkAddress1 As Global.System.Data.DataColumn
        
        Private columnWorkAddress2 As Global.System.Data.DataColumn
        
        Private columnWorkAddress3 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnPostcode As Global.System.Data.DataColumn
        
        Private columnWorkTel As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnFee As Global.System.Data.DataColumn
        
        Private columnSalary As Global.System.Data.DataColumn
        
        Private columnBenefits As Global.System.Data.DataColumn
        
        Private columnPurchaseOrder As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columnInvoiceAmount As Global.System.Data.DataColumn
        
        Private columnRebatePeriod As Global.System.Data.DataColumn
        
        Private columnJobType As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnDatePlaced As Global.System.Data.DataColumn
        
        Private columnPaymentTerms As Global.System.Data.DataColumn
        
        Private columnCurrency1 As Global.System.Data.DataColumn
        
        Private columnCurrency2 As Global.System.Data.DataColumn
        
        Private columnLastupdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Placements"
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
        Public ReadOnly Property PlacementIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacementId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VacancyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacancyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFee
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
        Public ReadOnly Property PurchaseOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RebatePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebatePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatePlacedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePlaced
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentTerms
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlacementsRow
            Get
                Return CType(Me.Rows(index),PlacementsRow)
            End Get
        End Property
        
        Public Event PlacementsRowChanging As PlacementsRowChangeEventHandler
        
        Public Event PlacementsRowChanged As PlacementsRowChangeEventHandler
        
        Public Event PlacementsRowDeleting As PlacementsRowChangeEventHandler
        
        Public Event PlacementsRowDeleted As PlacementsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPlacementsRow(ByVal row As PlacementsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPlacementsRow( _
                    ByVal PlacementId As String,  _
                    ByVal CandFirstName As String,  _
                    ByVal CandLastName As String,  _
                    ByVal DisplayName As String,  _
                    ByVal ContactId As String,  _
                    ByVal ClientName As String,  _
                    ByVal ClientId As String,  _
                    ByVal Username As String,  _
                    ByVal VacancyId As String,  _
                    ByVal Position As String,  _
                    ByVal Company As String,  _
                    ByVal WorkAddress1 As String,  _
                    ByVal WorkAddress2 As String,  _
                    ByVal WorkAddress3 As String,  _
                    ByVal City As String,  _
                    ByVal Postcode As String,  _
                    ByVal WorkTel As String,  _
                    ByVal StartDate As Date,  _
                    ByVal Fee As String,  _
                    ByVal Salary As String,  _
                    ByVal Benefits As String,  _
                    ByVal PurchaseOrder As String,  _
                    ByVal InvoiceDate As Date,  _
                    ByVal InvoiceAmount As String,  _
                    ByVal RebatePeriod As String,  _
                    ByVal JobType As String,  _
                    ByVal Notes As String,  _
                    ByVal DatePlaced As Date,  _
                    ByVal PaymentTerms As Integer,  _
                    ByVal Currency1 As String,  _
                    ByVal Currency2 As String,  _
                    ByVal Lastupdate As Date) As PlacementsRow
            Dim rowPlacementsRow As PlacementsRow = CType(Me.NewRow,PlacementsRow)
            Dim columnValuesArray() As Object = New Object() {PlacementId, CandFirstName, CandLastName, DisplayName, ContactId, ClientName, ClientId, Username, VacancyId, Position, Company, WorkAddress1, WorkAddress2, WorkAddress3, City, Postcode, WorkTel, StartDate, Fee, Salary, Benefits, PurchaseOrder, InvoiceDate, InvoiceAmount, RebatePeriod, JobType, Notes, DatePlaced, PaymentTerms, Currency1, Currency2, Lastupdate}
            rowPlacementsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlacementsRow)
            Return rowPlacementsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPlacementId(ByVal PlacementId As String) As PlacementsRow
            Return CType(Me.Rows.Find(New Object() {PlacementId}),PlacementsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlacementsDataTable = CType(MyBase.Clone,PlacementsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlacementsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPlacementId = MyBase.Columns("PlacementId")
            Me.columnCandFirstName = MyBase.Columns("CandFirstName")
            Me.columnCandLastName = MyBase.Columns("CandLastName")
            Me.columnDisplayName = MyBase.Columns("DisplayName")
            Me.columnContactId = MyBase.Columns("ContactId")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnClientId = MyBase.Columns("ClientId")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnVacancyId = MyBase.Columns("VacancyId")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnWorkAddress1 = MyBase.Columns("WorkAddress1")
            Me.columnWorkAddress2 = MyBase.Columns("WorkAddress2")
            Me.columnWorkAddress3 = MyBase.Columns("WorkAddress3")
            Me.columnCity = MyBase.Columns("City")
            Me.columnPostcode = MyBase.Columns("Postcode")
            Me.columnWorkTel = MyBase.Columns("WorkTel")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnFee = MyBase.Columns("Fee")
            Me.columnSalary = MyBase.Columns("Salary")
            Me.columnBenefits = MyBase.Columns("Benefits")
            Me.columnPurchaseOrder = MyBase.Columns("PurchaseOrder")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columnInvoiceAmount = MyBase.Columns("InvoiceAmount")
            Me.columnRebatePeriod = MyBase.Columns("RebatePeriod")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnDatePlaced = MyBase.Columns("DatePlaced")
            Me.columnPaymentTerms = MyBase.Columns("PaymentTerms")
            Me.columnCurrency1 = MyBase.Columns("Currency1")
            Me.columnCurrency2 = MyBase.Columns("Currency2")
            Me.columnLastupdate = MyBase.Columns("Lastupdate")
        End Sub
        
    End Class
    
End Class
