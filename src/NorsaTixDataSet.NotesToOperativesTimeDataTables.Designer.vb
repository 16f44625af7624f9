Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NotesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As NotesRow
            Get
                Return CType(Me.Rows(index),NotesRow)
            End Get
        End Property
        
        Public Event NotesRowChanging As NotesRowChangeEventHandler
        
        Public Event NotesRowChanged As NotesRowChangeEventHandler
        
        Public Event NotesRowDeleting As NotesRowChangeEventHandler
        
        Public Event NotesRowDeleted As NotesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNotesRow(ByVal row As NotesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNotesRow(ByVal NotesId As String, ByVal ContactId As String, ByVal SeqNo As Integer, ByVal Text As String) As NotesRow
            Dim rowNotesRow As NotesRow = CType(Me.NewRow,NotesRow)
            Dim columnValuesArray() As Object = New Object() {NotesId, ContactId, SeqNo, Text}
            rowNotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNotesRow)
            Return rowNotesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNotesId(ByVal NotesId As String) As NotesRow
            Return CType(Me.Rows.Find(New Object() {NotesId}),NotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NotesDataTable = CType(MyBase.Clone,NotesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NotesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNotesId = MyBase.Columns("NotesId")
            Me.columnContactId = MyBase.Columns("ContactId")
            Me.columnSeqNo = MyBase.Columns("SeqNo")
            Me.columnText = MyBase.Columns("Text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNotesId = New Global.System.Data.DataColumn("NotesId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotesId)
            Me.columnContactId = New Global.System.Data.DataColumn("ContactId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactId)
            Me.columnSeqNo = New Global.System.Data.DataColumn("SeqNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeqNo)
            Me.columnText = New Global.System.Data.DataColumn("Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNotesId}, true))
            Me.columnNotesId.AllowDBNull = false
            Me.columnNotesId.Unique = true
            Me.columnNotesId.MaxLength = 30
            Me.columnContactId.MaxLength = 30
            Me.columnText.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNotesRow() As NotesRow
            Return CType(Me.NewRow,NotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NotesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NotesRowChangedEvent) Is Nothing) Then
                RaiseEvent NotesRowChanged(Me, New NotesRowChangeEvent(CType(e.Row,NotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NotesRowChangingEvent) Is Nothing) Then
                RaiseEvent NotesRowChanging(Me, New NotesRowChangeEvent(CType(e.Row,NotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NotesRowDeletedEvent) Is Nothing) Then
                RaiseEvent NotesRowDeleted(Me, New NotesRowChangeEvent(CType(e.Row,NotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NotesRowDeletingEvent) Is Nothing) Then
                RaiseEvent NotesRowDeleting(Me, New NotesRowChangeEvent(CType(e.Row,NotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNotesRow(ByVal row As NotesRow)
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
            attribute2.FixedValue = "NotesDataTable"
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
    Partial Public Class OperativesTimeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnContractId As Global.System.Data.DataColumn
        
        Private columnOperativeId As Global.System.Data.DataColumn
        
        Private columnJobTitle As Global.System.Data.DataColumn
        
        Private columnWeekEnding As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnMon As Global.System.Data.DataColumn
        
        Private columnTue As Global.System.Data.DataColumn
        
        Private columnWed As Global.System.Data.DataColumn
        
        Private columnThu As Global.System.Data.DataColumn
        
        Private columnFri As Global.System.Data.DataColumn
        
        Private columnSat As Global.System.Data.DataColumn
        
        Private columnSun As Global.System.Data.DataColumn
        
        Private columnPayrollNo As Global.System.Data.DataColumn
        
        Private columnPAYE As Global.System.Data.DataColumn
        
        Private columnMobileTel As Global.System.Data.DataColumn
        
        Private columnBasicPay As Global.System.Data.DataColumn
        
        Private columnBasicCharge As Global.System.Data.DataColumn
        
        Private columnBasicHours As Global.System.Data.DataColumn
        
        Private columnOT1Pay As Global.System.Data.DataColumn
        
        Private columnOT1Charge As Global.System.Data.DataColumn
        
        Private columnOT1Hours As Global.System.Data.DataColumn
        
        Private columnOT2Pay As Global.System.Data.DataColumn
        
        Private columnOT2Charge As Global.System.Data.DataColumn
        
        Private columnOT2Hours As Global.System.Data.DataColumn
        
        Private columnOT3Pay As Global.System.Data.DataColumn
        
        Private columnOT3Charge As Global.System.Data.DataColumn
        
        Private columnOT3Hours As Global.System.Data.DataColumn
        
        Private columnTimeSheetNo As Global.System.Data.DataColumn
        
        Private columnSiteName As Global.System.Data.DataColumn
        
        Private columnLastupdate As Global.System.Data.DataColumn
        
        Private columnDayPremium As Global.System.Data.DataColumn
        
        Private columnOperativeName As Global.System.Data.DataColumn
        
        Private columnPayRollNotes As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnHoursOfWork As Global.System.Data.DataColumn
        
        Private columnPaymentMade As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OperativesTime"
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
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContractIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperativeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperativeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeekEndingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekEnding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayrollNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobileTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobileTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BasicPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasicPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BasicChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasicCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BasicHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasicHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT1PayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1Pay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT1ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT1HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT2PayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2Pay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT2ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT2HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT3PayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3Pay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT3ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT3HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeSheetNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeSheetNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastupdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastupdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DayPremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayPremium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperativeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperativeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayRollNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRollNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HoursOfWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoursOfWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentMadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentMade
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As OperativesTimeRow
            Get
                Return CType(Me.Rows(index),OperativesTimeRow)
            End Get
        End Property
        
        Public Event OperativesTimeRowChanging As OperativesTimeRowChangeEventHandler
        
        Public Event OperativesTimeRowChanged As OperativesTimeRowChangeEventHandler
        
        Public Event OperativesTimeRowDeleting As OperativesTimeRowChangeEventHandler
        
        Public Event OperativesTimeRowDeleted As OperativesTimeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOperativesTimeRow(ByVal row As OperativesTimeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOperativesTimeRow( _
                    ByVal Id As String,  _
                    ByVal ContractId As String,  _
                    ByVal OperativeId As String,  _
                    ByVal JobTitle As String,  _
                    ByVal WeekEnding As Date,  _
                    ByVal Notes As String,  _
                    ByVal Mon As Boolean,  _
                    ByVal Tue As Boolean,  _
                    ByVal Wed As Boolean,  _
                    ByVal Thu As Boolean,  _
                    ByVal Fri As Boolean,  _
                    ByVal Sat As Boolean,  _
                    ByVal Sun As Boolean,  _
                    ByVal PayrollNo As String,  _
                    ByVal PAYE As String,  _
                    ByVal MobileTel As String,  _
                    ByVal BasicPay As Decimal,  _
                    ByVal BasicCharge As Decimal,  _
                    ByVal BasicHours As Decimal,  _
                    ByVal OT1Pay As Decimal,  _
                    ByVal OT1Charge As Decimal,  _
                    ByVal OT1Hours As Decimal,  _
                    ByVal OT2Pay As Decimal,  _
                    ByVal OT2Charge As Decimal,  _
                    ByVal OT2Hours As Decimal,  _
                    ByVal OT3Pay As Decimal,  _
                    ByVal OT3Charge As Decimal,  _
                    ByVal OT3Hours As Decimal,  _
                    ByVal TimeSheetNo As String,  _
                    ByVal SiteName As String,  _
                    ByVal Lastupdate As Date,  _
                    ByVal DayPremium As Decimal,  _
                    ByVal OperativeName As String,  _
                    ByVal PayRollNotes As String,  _
                    ByVal EndDate As Date,  _
                    ByVal HoursOfWork As String,  _
                    ByVal PaymentMade As Boolean) As OperativesTimeRow
            Dim rowOperativesTimeRow As OperativesTimeRow = CType(Me.NewRow,OperativesTimeRow)
            Dim columnValuesArray() As Object = New Object() {Id, ContractId, OperativeId, JobTitle, WeekEnding, Notes, Mon, Tue, Wed, Thu, Fri, Sat, Sun, PayrollNo, PAYE, MobileTel, BasicPay, BasicCharge, BasicHours, OT1Pay, OT1Charge, OT1Hours, OT2Pay, OT2Charge, OT2Hours, OT3Pay, OT3Charge, OT3Hours, TimeSheetNo, SiteName, Lastupdate, DayPremium, OperativeName, PayRollNotes, EndDate, HoursOfWork, PaymentMade}
            rowOperativesTimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOperativesTimeRow)
            Return rowOperativesTimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById(ByVal Id As String) As OperativesTimeRow
            Return CType(Me.Rows.Find(New Object() {Id}),OperativesTimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OperativesTimeDataTable = CType(MyBase.Clone,OperativesTimeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OperativesTimeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnContractId = MyBase.Columns("ContractId")
            Me.columnOperativeId = MyBase.Columns("OperativeId")
            Me.columnJobTitle = MyBase.Columns("JobTitle")
            Me.columnWeekEnding = MyBase.Columns("WeekEnding")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnMon = MyBase.Columns("Mon")
            Me.columnTue = MyBase.Columns("Tue")
            Me.columnWed = MyBase.Columns("Wed")
            Me.columnThu = MyBase.Columns("Thu")
            Me.columnFri = MyBase.Columns("Fri")
            Me.columnSat = MyBase.Columns("Sat")
            Me.columnSun = MyBase.Columns("Sun")
            Me.columnPayrollNo = MyBase.Columns("PayrollNo")
            Me.columnPAYE = MyBase.Columns("PAYE")
            Me.columnMobileTel = MyBase.Columns("MobileTel")
            Me.columnBasicPay = MyBase.Columns("BasicPay")
            Me.columnBasicCharge = MyBase.Columns("BasicCharge")
            Me.columnBasicHours = MyBase.Columns("BasicHours")
            Me.columnOT1Pay = MyBase.Columns("OT1Pay")
            Me.columnOT1Charge = MyBase.Columns("OT1Charge")
            Me.columnOT1Hours = MyBase.Columns("OT1Hours")
            Me.columnOT2Pay = MyBase.Columns("OT2Pay")
            Me.columnOT2Charge = MyBase.Columns("OT2Charge")
            Me.columnOT2Hours = MyBase.Columns("OT2Hours")
            Me.columnOT3Pay = MyBase.Columns("OT3Pay")
            Me.columnOT3Charge = MyBase.Columns("OT3Charge")
            Me.columnOT3Hours = MyBase.Columns("OT3Hours")
            Me.columnTimeSheetNo = MyBase.Columns("TimeSheetNo")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnLastupdate = MyBase.Columns("Lastupdate")
            Me.columnDayPremium = MyBase.Columns("DayPremium")
            Me.columnOperativeName = MyBase.Columns("OperativeName")
            Me.columnPayRollNotes = MyBase.Columns("PayRollNotes")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnHoursOfWork = MyBase.Columns("HoursOfWork")
            Me.columnPaymentMade = MyBase.Columns("PaymentMade")
        End Sub
        
    End Class
    
End Class
