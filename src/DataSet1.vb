' Defines a strongly typed DataSet whose nested table classes, JobType and ClientAccess, each hold
' a fixed set of columns keyed on one unique primary-key column, alongside a Placements table
' exposing many typed column accessors. A table builds its columns and key constraint in InitClass
' when it is constructed. After Clone or deserialization, InitVars instead looks the existing
' columns up by name, so the column fields are always set before the accessors are used. Rows made
' through NewRow come back as the table's typed row class, which the casts in Item, Find and the
' change events depend on. GetTypedTableSchema gives XML serialization a schema made of the whole
' DataSet's schema plus a wildcard description of the table.
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised by OnRowChanging only after the base DataTable has notified its own RowChanging
        ''' handlers, carrying the row already cast to JobTypeRow.
        ''' </summary>
        Public Event JobTypeRowChanging As JobTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once the base RowChanged handlers have run, with the same row
        ''' and DataRowAction the base event reported.
        ''' </summary>
        Public Event JobTypeRowChanged As JobTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is marked deleted, after base RowDeleting
        ''' handlers.
        ''' </summary>
        Public Event JobTypeRowDeleting As JobTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the deletion, following the base RowDeleted handlers.
        ''' </summary>
        Public Event JobTypeRowDeleted As JobTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from NewJobTypeRow; Rows.Add throws if the row already belongs to a
        ''' table or if its JobType is null or repeats a value already in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJobTypeRow(ByVal row As JobTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a typed row, fills it through ItemArray and attaches it in one step. For
        ''' example, AddJobTypeRow("Driver") followed by a second AddJobTypeRow("Driver") fails on
        ''' the second call with a ConstraintException, because InitClass makes JobType unique. A
        ''' Nothing argument fails as well, because the column disallows nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJobTypeRow(ByVal JobType As String) As JobTypeRow
            Dim rowJobTypeRow As JobTypeRow = CType(Me.NewRow,JobTypeRow)
            ' The array order must match the column order set up in InitClass; the table has only
            ' one column, so the array holds exactly one value.
            Dim columnValuesArray() As Object = New Object() {JobType}
            rowJobTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJobTypeRow)
            Return rowJobTypeRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key, which exists only because InitClass created the
        ''' unique constraint as a primary key. Find returns Nothing when no row has this JobType,
        ''' and the CType passes that Nothing through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByJobType(ByVal JobType As String) As JobTypeRow
            Return CType(Me.Rows.Find(New Object() {JobType}),JobTypeRow)
        End Function
        
        ''' <summary>
        ''' Yields the rows themselves, which are JobTypeRow instances typed as Object, so For Each
        ''' callers cast each item.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance, so
        ''' the cast to JobTypeDataTable holds. That copy never runs InitClass, so InitVars must
        ''' rebind the column field to the copied column; without it, column accessors on the clone
        ''' would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JobTypeDataTable = CType(MyBase.Clone,JobTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a new empty table of the same kind, as Clone
        ''' does, so copies keep this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JobTypeDataTable
        End Function
        
        ''' <summary>
        ''' Binds the column field by name to a column that already exists. DataColumnCollection
        ''' returns Nothing for an unknown name, so a schema lacking a JobType column leaves the
        ''' field Nothing instead of failing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJobType = MyBase.Columns("JobType")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch for a new table. The column has to be in Columns before
        ''' the constraint refers to it, which is why the Add comes first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJobType = New Global.System.Data.DataColumn("JobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobType)
            ' The True argument makes this constraint the primary key, which is what lets
            ' FindByJobType call Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJobType}, true))
            ' Together with the primary key, these settings reject null and duplicate JobType
            ' values at Rows.Add time.
            Me.columnJobType.AllowDBNull = false
            Me.columnJobType.Unique = true
        End Sub
        
        ''' <summary>
        ''' The returned row is detached; it joins the table only when passed to AddJobTypeRow, so
        ''' until then Find and Count do not see it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJobTypeRow() As JobTypeRow
            Return CType(Me.NewRow,JobTypeRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow routes through here, so every row this table creates is a JobTypeRow;
        ''' the CType casts in the event overrides and finders depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JobTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports JobTypeRow as the row class the base DataTable should use for this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JobTypeRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so generic RowChanged subscribers run before the typed
        ''' JobTypeRowChanged event; e.Action carries which kind of change occurred, such as an add
        ''' or a change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JobTypeRowChanged(Me, New JobTypeRowChangeEvent(CType(e.Row,JobTypeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same ordering as OnRowChanged, but fired before the change takes effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JobTypeRowChanging(Me, New JobTypeRowChangeEvent(CType(e.Row,JobTypeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base RowDeleted handlers run first, then the typed event with the deleted row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JobTypeRowDeleted(Me, New JobTypeRowChangeEvent(CType(e.Row,JobTypeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, base handlers first, then JobTypeRowDeleting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JobTypeRowDeleting(Me, New JobTypeRowChangeEvent(CType(e.Row,JobTypeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the collection instead of leaving it in the Deleted
        ''' state, so it is no longer tracked as a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJobTypeRow(ByVal row As JobTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema for serializing this table. The whole DataSet1 schema is added
        ''' to the caller's schema set. The returned type is a sequence of any number of XML Schema
        ''' elements (the inline schema), followed by exactly one diffgram element, and carries two
        ''' fixed attributes that identify the namespace and the table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh DataSet1 is built on every call only to read its serializable schema and its
            ' Namespace.
            Dim ds As DataSet1 = New DataSet1
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue is how XmlSchemaParticle expresses an
            ' unbounded count.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard content only where a matching declaration is
            ' available in the schema set.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required exactly once, because MaxOccurs keeps its default
            ' of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixing the attribute to the DataSet's namespace lets the schema pin the value the
            ' serialized table must carry.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JobTypeDataTable"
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
    Public Class ClientAccessDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set by InitClass for new tables and by InitVars after Clone or
        ''' deserialization; the column properties below return them directly.
        ''' </summary>
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnSite As Global.System.Data.DataColumn
        
        Private columnPCLimit As Global.System.Data.DataColumn
        
        Private columnExpiryDate As Global.System.Data.DataColumn
        
        Private columnPIN As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table before building its schema. BeginInit and EndInit bracket InitClass so
        ''' that the column and constraint setup is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ClientAccess"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without creating any columns.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the owning
        ''' DataSet's values, so settings inherited from the DataSet stay inherited. The source
        ''' table must belong to a DataSet, because each comparison reads table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns from the serialized data, after which InitVars
        ''' rebinds the column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other column accessors, this returns the stored field, which is Nothing if
        ''' InitVars found no column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, including rows added but not yet accepted. Browsable(False) keeps
        ''' the property out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based and goes straight to Rows, which throws when the index is out of
        ''' range. The cast holds because NewRowFromBuilder creates every row as a ClientAccessRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientAccessRow
            Get
                Return CType(Me.Rows(index),ClientAccessRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the On* overrides below, each after the matching
        ''' base event has run.
        ''' </summary>
        Public Event ClientAccessRowChanging As ClientAccessRowChangeEventHandler
        
        Public Event ClientAccessRowChanged As ClientAccessRowChangeEventHandler
        
        Public Event ClientAccessRowDeleting As ClientAccessRowChangeEventHandler
        
        Public Event ClientAccessRowDeleted As ClientAccessRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row from NewClientAccessRow; Rows.Add throws on a null or already used Key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClientAccessRow(ByVal row As ClientAccessRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills a new row in column order Key, Site, PCLimit, ExpiryDate, PIN, Code and adds it.
        ''' For example, calling it twice with Key 7 makes the second call throw a
        ''' ConstraintException, whatever the other values are, because only Key is constrained.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClientAccessRow(ByVal Key As Integer, ByVal Site As Long, ByVal PCLimit As Long, ByVal ExpiryDate As Date, ByVal PIN As String, ByVal Code As String) As ClientAccessRow
            Dim rowClientAccessRow As ClientAccessRow = CType(Me.NewRow,ClientAccessRow)
            Dim columnValuesArray() As Object = New Object() {Key, Site, PCLimit, ExpiryDate, PIN, Code}
            rowClientAccessRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientAccessRow)
            Return rowClientAccessRow
        End Function
        
        ''' <summary>
        ''' Looks up by the primary key set in InitClass and returns Nothing when no row has this
        ''' Key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKey(ByVal Key As Integer) As ClientAccessRow
            Return CType(Me.Rows.Find(New Object() {Key}),ClientAccessRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying rows; each item is a ClientAccessRow typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance; InitVars then points the six
        ''' column fields at the copied columns, which would otherwise stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientAccessDataTable = CType(MyBase.Clone,ClientAccessDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientAccessDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds all six fields by column name; a missing name leaves that single field Nothing
        ''' without raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKey = MyBase.Columns("Key")
            Me.columnSite = MyBase.Columns("Site")
            Me.columnPCLimit = MyBase.Columns("PCLimit")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnPIN = MyBase.Columns("PIN")
            Me.columnCode = MyBase.Columns("Code")
        End Sub
        
        ''' <summary>
        ''' Adds the six columns in the order that AddClientAccessRow's value array relies on. Only
        ''' Key gets a constraint, so Site, PCLimit, ExpiryDate, PIN and Code keep the default of
        ''' allowing null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnSite = New Global.System.Data.DataColumn("Site", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite)
            Me.columnPCLimit = New Global.System.Data.DataColumn("PCLimit", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLimit)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnPIN = New Global.System.Data.DataColumn("PIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIN)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            ' The True argument makes Key the primary key, which FindByKey and Rows.Find require.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ClientAccess_Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; it becomes part of the table only after AddClientAccessRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClientAccessRow() As ClientAccessRow
            Return CType(Me.NewRow,ClientAccessRow)
        End Function
        
        ''' <summary>
        ''' Every row created through NewRow is a ClientAccessRow, which the casts in Item,
        ''' FindByKey and the events depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientAccessRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientAccessRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged subscribers run before ClientAccessRowChanged, which receives the typed
        ''' row and the same DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ClientAccessRowChanged(Me, New ClientAccessRowChangeEvent(CType(e.Row,ClientAccessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fired before the change is applied, after the base RowChanging handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ClientAccessRowChanging(Me, New ClientAccessRowChangeEvent(CType(e.Row,ClientAccessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raises the typed deleted event after the base notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ClientAccessRowDeleted(Me, New ClientAccessRowChangeEvent(CType(e.Row,ClientAccessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raises the typed deleting event after the base notification, before the row is marked
        ''' deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ClientAccessRowDeleting(Me, New ClientAccessRowChangeEvent(CType(e.Row,ClientAccessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row leaves the collection entirely instead of staying in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClientAccessRow(ByVal row As ClientAccessRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the same schema shape as the JobType table: the whole DataSet1 schema goes into
        ''' the set, and the returned type wraps an unbounded lax XML Schema wildcard and a single
        ''' diffgram element. Here, tableTypeName is fixed to ClientAccessDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            ' Each call constructs a new DataSet1 to obtain its schema.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the particle value for an unbounded maximum.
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
            ' The namespace attribute is fixed to whatever namespace the new DataSet1 reports.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ClientAccessDataTable"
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
    Partial Public Class PlacementsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the Placements name first, then runs InitClass between BeginInit and EndInit so the
        ''' schema setup is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Placements"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings that differ from the source table's DataSet, plus
        ''' Prefix and MinimumCapacity; no columns are created, and the source must belong to a
        ''' DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' When the value matches the DataSet's, it is left unset here, so this table keeps
            ' following whatever DataSet it joins.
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
        
        ''' <summary>
        ''' Restores the table through the base serialization constructor, then calls InitVars so
        ''' the column fields point at the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor in this table returns its stored field as is; it is Nothing until
        ''' the field has been assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobileTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobileTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayrollNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeSheetNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeSheetNo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored column field for DateReg; the accessor does no lookup of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateReg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        ''' <summary>
        ''' Like the rest, this exposes the stored field rather than looking the column up, so a
        ''' renamed column is not picked up until the field is rebound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyId
            End Get
        End Property
        
        ''' <summary>
        ''' The last accessor follows the same pattern and returns the ClientId column field
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientId
            End Get
        End Property
        
    End Class
    
End Class
