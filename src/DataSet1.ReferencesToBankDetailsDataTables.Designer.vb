Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReferencesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ReferencesRowDeleted As ReferencesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReferencesRow(ByVal row As ReferencesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReferencesRow( _
                    ByVal Key As String,  _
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
                    ByVal PassportNo As String,  _
                    ByVal WorkPermitRef As String,  _
                    ByVal WorkPermitExpires As Date) As ReferencesRow
            Dim rowReferencesRow As ReferencesRow = CType(Me.NewRow,ReferencesRow)
            Dim columnValuesArray() As Object = New Object() {Key, CRBNo, CRBSentDate, CRBIssuedDate, CRBExpiryDate, GTCCheckedDate, L99CheckedDate, Ref1SentDate, Ref1ReceivedDate, Ref1Status, Ref2SentDate, Ref2ReceivedDate, Ref2Status, IDNo, PassportNo, WorkPermitRef, WorkPermitExpires}
            rowReferencesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReferencesRow)
            Return rowReferencesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKey(ByVal Key As String) As ReferencesRow
            Return CType(Me.Rows.Find(New Object() {Key}),ReferencesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReferencesDataTable = CType(MyBase.Clone,ReferencesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReferencesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKey = MyBase.Columns("Key")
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
            Me.columnPassportNo = MyBase.Columns("PassportNo")
            Me.columnWorkPermitRef = MyBase.Columns("WorkPermitRef")
            Me.columnWorkPermitExpires = MyBase.Columns("WorkPermitExpires")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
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
            Me.columnPassportNo = New Global.System.Data.DataColumn("PassportNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassportNo)
            Me.columnWorkPermitRef = New Global.System.Data.DataColumn("WorkPermitRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPermitRef)
            Me.columnWorkPermitExpires = New Global.System.Data.DataColumn("WorkPermitExpires", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPermitExpires)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DataSet1Key5", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReferencesRow() As ReferencesRow
            Return CType(Me.NewRow,ReferencesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReferencesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReferencesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReferencesRowChangedEvent) Is Nothing) Then
                RaiseEvent ReferencesRowChanged(Me, New ReferencesRowChangeEvent(CType(e.Row,ReferencesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReferencesRowChangingEvent) Is Nothing) Then
                RaiseEvent ReferencesRowChanging(Me, New ReferencesRowChangeEvent(CType(e.Row,ReferencesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReferencesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReferencesRowDeleted(Me, New ReferencesRowChangeEvent(CType(e.Row,ReferencesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReferencesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReferencesRowDeleting(Me, New ReferencesRowChangeEvent(CType(e.Row,ReferencesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReferencesRow(ByVal row As ReferencesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "ReferencesDataTable"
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
    Partial Public Class BankDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnBankName As Global.System.Data.DataColumn
        
        Private columnBankAddr1 As Global.System.Data.DataColumn
        
        Private columnBankAddr2 As Global.System.Data.DataColumn
        
        Private columnBankAddr3 As Global.System.Data.DataColumn
        
        Private columnBankPostCode As Global.System.Data.DataColumn
        
        Private columnSortCode As Global.System.Data.DataColumn
        
        Private columnAccountName As Global.System.Data.DataColumn
        
        Private columnAccountNo As Global.System.Data.DataColumn
        
        Private columnRollNo As Global.System.Data.DataColumn
        
        Private columnCISNo As Global.System.Data.DataColumn
        
        Private columnSwiftAddress As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BankDetails"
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
        Public ReadOnly Property KeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankAddr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAddr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RollNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRollNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CISNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCISNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SwiftAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwiftAddress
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BankDetailsRow
            Get
                Return CType(Me.Rows(index),BankDetailsRow)
            End Get
        End Property
        
        Public Event BankDetailsRowChanging As BankDetailsRowChangeEventHandler
        
        Public Event BankDetailsRowChanged As BankDetailsRowChangeEventHandler
        
        Public Event BankDetailsRowDeleting As BankDetailsRowChangeEventHandler
        
        Public Event BankDetailsRowDeleted As BankDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBankDetailsRow(ByVal row As BankDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBankDetailsRow( _
                    ByVal Key As String,  _
                    ByVal BankName As String,  _
                    ByVal BankAddr1 As String,  _
                    ByVal BankAddr2 As String,  _
                    ByVal BankAddr3 As String,  _
                    ByVal BankPostCode As String,  _
                    ByVal SortCode As String,  _
                    ByVal AccountName As String,  _
                    ByVal AccountNo As String,  _
                    ByVal RollNo As String,  _
                    ByVal CISNo As String,  _
                    ByVal SwiftAddress As String) As BankDetailsRow
            Dim rowBankDetailsRow As BankDetailsRow = CType(Me.NewRow,BankDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Key, BankName, BankAddr1, BankAddr2, BankAddr3, BankPostCode, SortCode, AccountName, AccountNo, RollNo, CISNo, SwiftAddress}
            rowBankDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBankDetailsRow)
            Return rowBankDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKey(ByVal Key As String) As BankDetailsRow
            Return CType(Me.Rows.Find(New Object() {Key}),BankDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BankDetailsDataTable = CType(MyBase.Clone,BankDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BankDetailsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKey = MyBase.Columns("Key")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnBankAddr1 = MyBase.Columns("BankAddr1")
            Me.columnBankAddr2 = MyBase.Columns("BankAddr2")
            Me.columnBankAddr3 = MyBase.Columns("BankAddr3")
            Me.columnBankPostCode = MyBase.Columns("BankPostCode")
            Me.columnSortCode = MyBase.Columns("SortCode")
            Me.columnAccountName = MyBase.Columns("AccountName")
            Me.columnAccountNo = MyBase.Columns("AccountNo")
            Me.columnRollNo = MyBase.Columns("RollNo")
            Me.columnCISNo = MyBase.Columns("CISNo")
            Me.columnSwiftAddress = MyBase.Columns("SwiftAddress")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnBankAddr1 = New Global.System.Data.DataColumn("BankAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAddr1)
            Me.columnBankAddr2 = New Global.System.Data.DataColumn("BankAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAddr2)
            Me.columnBankAddr3 = New Global.System.Data.DataColumn("BankAddr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAddr3)
            Me.columnBankPostCode = New Global.System.Data.DataColumn("BankPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankPostCode)
            Me.columnSortCode = New Global.System.Data.DataColumn("SortCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortCode)
            Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountName)
            Me.columnAccountNo = New Global.System.Data.DataColumn("AccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNo)
            Me.columnRollNo = New Global.System.Data.DataColumn("RollNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollNo)
            Me.columnCISNo = New Global.System.Data.DataColumn("CISNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCISNo)
            Me.columnSwiftAddress = New Global.System.Data.DataColumn("SwiftAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwiftAddress)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DataSet1Key6", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBankDetailsRow() As BankDetailsRow
            Return CType(Me.NewRow,BankDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BankDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BankDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BankDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent BankDetailsRowChanged(Me, New BankDetailsRowChangeEvent(CType(e.Row,BankDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BankDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent BankDetailsRowChanging(Me, New BankDetailsRowChangeEvent(CType(e.Row,BankDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BankDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent BankDetailsRowDeleted(Me, New BankDetailsRowChangeEvent(CType(e.Row,BankDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BankDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent BankDetailsRowDeleting(Me, New BankDetailsRowChangeEvent(CType(e.Row,BankDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBankDetailsRow(ByVal row As BankDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
