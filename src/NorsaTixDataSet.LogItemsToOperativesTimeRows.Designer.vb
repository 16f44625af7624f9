Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LogItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemId() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogItems.ItemIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemId' in table 'LogItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogItems.ItemIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLogItems.LogDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogDate' in table 'LogItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogItems.LogDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogItems.SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subject' in table 'LogItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogItems.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLogItems.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'LogItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogItems.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShortUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogItems.ShortUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShortUser' in table 'LogItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogItems.ShortUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Icon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLogItems.IconColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Icon' in table 'LogItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogItems.IconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HasLogData() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLogItems.HasLogDataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HasLogData' in table 'LogItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogItems.HasLogDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserId() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogItems.UserIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserId' in table 'LogItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogItems.UserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLogItems.TagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tag' in table 'LogItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogItems.TagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIdNull() As Boolean
            Return Me.IsNull(Me.tableLogItems.ItemIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIdNull()
            Me(Me.tableLogItems.ItemIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogDateNull() As Boolean
            Return Me.IsNull(Me.tableLogItems.LogDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogDateNull()
            Me(Me.tableLogItems.LogDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tableLogItems.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectNull()
            Me(Me.tableLogItems.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableLogItems.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableLogItems.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShortUserNull() As Boolean
            Return Me.IsNull(Me.tableLogItems.ShortUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShortUserNull()
            Me(Me.tableLogItems.ShortUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIconNull() As Boolean
            Return Me.IsNull(Me.tableLogItems.IconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIconNull()
            Me(Me.tableLogItems.IconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHasLogDataNull() As Boolean
            Return Me.IsNull(Me.tableLogItems.HasLogDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHasLogDataNull()
            Me(Me.tableLogItems.HasLogDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIdNull() As Boolean
            Return Me.IsNull(Me.tableLogItems.UserIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIdNull()
            Me(Me.tableLogItems.UserIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagNull() As Boolean
            Return Me.IsNull(Me.tableLogItems.TagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagNull()
            Me(Me.tableLogItems.TagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LogNotes2Row
        Inherits Global.System.Data.DataRow
        
        Private tableLogNotes2 As LogNotes2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLogNotes2 = CType(Me.Table,LogNotes2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogNoteId() As String
            Get
                Return CType(Me(Me.tableLogNotes2.LogNoteIdColumn),String)
            End Get
            Set
                Me(Me.tableLogNotes2.LogNoteIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogNotes2.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'LogNotes2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogNotes2.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLogNotes2.NoteTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoteType' in table 'LogNotes2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogNotes2.NoteTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableLogNotes2.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableLogNotes2.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteTypeNull() As Boolean
            Return Me.IsNull(Me.tableLogNotes2.NoteTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteTypeNull()
            Me(Me.tableLogNotes2.NoteTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NotesRow
        Inherits Global.System.Data.DataRow
        
        Private tableNotes As NotesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNotes = CType(Me.Table,NotesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotesId() As String
            Get
                Return CType(Me(Me.tableNotes.NotesIdColumn),String)
            End Get
            Set
                Me(Me.tableNotes.NotesIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactId() As String
            Get
                Try 
                    Return CType(Me(Me.tableNotes.ContactIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactId' in table 'Notes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotes.ContactIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeqNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNotes.SeqNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeqNo' in table 'Notes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotes.SeqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableNotes.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text' in table 'Notes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotes.TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactIdNull() As Boolean
            Return Me.IsNull(Me.tableNotes.ContactIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactIdNull()
            Me(Me.tableNotes.ContactIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeqNoNull() As Boolean
            Return Me.IsNull(Me.tableNotes.SeqNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeqNoNull()
            Me(Me.tableNotes.SeqNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTextNull() As Boolean
            Return Me.IsNull(Me.tableNotes.TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTextNull()
            Me(Me.tableNotes.TextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OperativesTimeRow
        Inherits Global.System.Data.DataRow
        
        Private tableOperativesTime As OperativesTimeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOperativesTime = CType(Me.Table,OperativesTimeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As String
            Get
                Return CType(Me(Me.tableOperativesTime.IdColumn),String)
            End Get
            Set
                Me(Me.tableOperativesTime.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractId() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.ContractIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractId' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.ContractIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OperativeId() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OperativeIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperativeId' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OperativeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.JobTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobTitle' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.JobTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeekEnding() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.WeekEndingColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekEnding' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.WeekEndingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.MonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mon' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.MonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.TueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tue' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.TueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.WedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wed' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.WedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Thu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.ThuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Thu' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.ThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fri() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.FriColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fri' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.FriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.SatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sat' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.SatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.SunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sun' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.SunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayrollNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.PayrollNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayrollNo' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.PayrollNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYE() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.PAYEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYE' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.PAYEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MobileTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.MobileTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileTel' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.MobileTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BasicPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.BasicPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BasicPay' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.BasicPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BasicCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.BasicChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BasicCharge' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.BasicChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BasicHours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.BasicHoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BasicHours' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.BasicHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT1Pay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OT1PayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1Pay' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OT1PayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT1Charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OT1ChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1Charge' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OT1ChargeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
