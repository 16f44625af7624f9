Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SgmtInstancesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SgmtInstances"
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
        Public ReadOnly Property SgmtInstIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSgmtInstId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObjectIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjectId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SegmentIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegmentId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SgmtInstancesRow
            Get
                Return CType(Me.Rows(index),SgmtInstancesRow)
            End Get
        End Property
        
        Public Event SgmtInstancesRowChanging As SgmtInstancesRowChangeEventHandler
        
        Public Event SgmtInstancesRowChanged As SgmtInstancesRowChangeEventHandler
        
        Public Event SgmtInstancesRowDeleting As SgmtInstancesRowChangeEventHandler
        
        Public Event SgmtInstancesRowDeleted As SgmtInstancesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSgmtInstancesRow(ByVal row As SgmtInstancesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSgmtInstancesRow( _
                    ByVal SgmtInstId As String,  _
                    ByVal ObjectId As String,  _
                    ByVal SegmentId As String) As SgmtInstancesRow
            Dim rowSgmtInstancesRow As SgmtInstancesRow = CType(Me.NewRow,SgmtInstancesRow)
            Dim columnValuesArray() As Object = New Object() {SgmtInstId, ObjectId, SegmentId}
            rowSgmtInstancesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSgmtInstancesRow)
            Return rowSgmtInstancesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySgmtInstId(ByVal SgmtInstId As String) As SgmtInstancesRow
            Return CType(Me.Rows.Find(New Object() {SgmtInstId}),SgmtInstancesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SgmtInstancesDataTable = CType(MyBase.Clone,SgmtInstancesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SgmtInstancesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSgmtInstId = MyBase.Columns("SgmtInstId")
            Me.columnObjectId = MyBase.Columns("ObjectId")
            Me.columnSegmentId = MyBase.Columns("SegmentId")
        End Sub
    End Class
End Class
