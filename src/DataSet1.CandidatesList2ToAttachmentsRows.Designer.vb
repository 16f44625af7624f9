Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CandidatesList2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CVReceived() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.CVReceivedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVReceived' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.CVReceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CVRevised() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.CVRevisedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVRevised' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.CVRevisedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CVSent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.CVSentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVSent' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.CVSentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToBeArranged() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.ToBeArrangedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToBeArranged' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.ToBeArrangedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interview1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.Interview1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interview1' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.Interview1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interviewer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.InterviewerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interviewer' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.InterviewerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interview2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.Interview2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interview2' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.Interview2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterviewNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.InterviewNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterviewNumber' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.InterviewNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.RejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Offered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.OfferedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Offered' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.OfferedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Accepted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.AcceptedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accepted' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.AcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCVSent() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.DateCVSentColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCVSent' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.DateCVSentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.LastUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdate' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.LastUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Withdrawn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.WithdrawnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Withdrawn' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.WithdrawnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.ContactSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactSource' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.ContactSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RejectedOffer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.RejectedOfferColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RejectedOffer' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.RejectedOfferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobNumberNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.JobNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobNumberNull()
            Me(Me.tableCandidatesList2.JobNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactIdNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.ContactIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactIdNull()
            Me(Me.tableCandidatesList2.ContactIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayNameNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.DisplayNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayNameNull()
            Me(Me.tableCandidatesList2.DisplayNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterestedNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.InterestedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterestedNull()
            Me(Me.tableCandidatesList2.InterestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInterestedNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.NotInterestedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInterestedNull()
            Me(Me.tableCandidatesList2.NotInterestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCVReceivedNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.CVReceivedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCVReceivedNull()
            Me(Me.tableCandidatesList2.CVReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCVRevisedNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.CVRevisedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCVRevisedNull()
            Me(Me.tableCandidatesList2.CVRevisedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCVSentNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.CVSentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCVSentNull()
            Me(Me.tableCandidatesList2.CVSentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToBeArrangedNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.ToBeArrangedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToBeArrangedNull()
            Me(Me.tableCandidatesList2.ToBeArrangedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterview1Null() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.Interview1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterview1Null()
            Me(Me.tableCandidatesList2.Interview1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterviewerNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.InterviewerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterviewerNull()
            Me(Me.tableCandidatesList2.InterviewerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterview2Null() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.Interview2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterview2Null()
            Me(Me.tableCandidatesList2.Interview2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterviewNumberNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.InterviewNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterviewNumberNull()
            Me(Me.tableCandidatesList2.InterviewNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRejectedNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.RejectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRejectedNull()
            Me(Me.tableCandidatesList2.RejectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOfferedNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.OfferedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOfferedNull()
            Me(Me.tableCandidatesList2.OfferedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcceptedNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.AcceptedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcceptedNull()
            Me(Me.tableCandidatesList2.AcceptedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableCandidatesList2.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateCVSentNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.DateCVSentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCVSentNull()
            Me(Me.tableCandidatesList2.DateCVSentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tableCandidatesList2.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastUpdateNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.LastUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastUpdateNull()
            Me(Me.tableCandidatesList2.LastUpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNull()
            Me(Me.tableCandidatesList2.UserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWithdrawnNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.WithdrawnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWithdrawnNull()
            Me(Me.tableCandidatesList2.WithdrawnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactSourceNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.ContactSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactSourceNull()
            Me(Me.tableCandidatesList2.ContactSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRejectedOfferNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.RejectedOfferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRejectedOfferNull()
            Me(Me.tableCandidatesList2.RejectedOfferColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AttachmentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAttachments As AttachmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAttachments = CType(Me.Table,AttachmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Index() As String
            Get
                Return CType(Me(Me.tableAttachments.IndexColumn),String)
            End Get
            Set
                Me(Me.tableAttachments.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttachments.IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAttachments.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AttachmentType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAttachments.AttachmentTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachmentType' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.AttachmentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttachments.RefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.RefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folder() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttachments.FolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Folder' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.FolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Filename() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttachments.FilenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Filename' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.FilenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttachments.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableAttachments.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableAttachments.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttachmentTypeNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.AttachmentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttachmentTypeNull()
            Me(Me.tableAttachments.AttachmentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.RefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefNull()
            Me(Me.tableAttachments.RefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolderNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.FolderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolderNull()
            Me(Me.tableAttachments.FolderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFilenameNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.FilenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFilenameNull()
            Me(Me.tableAttachments.FilenameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
