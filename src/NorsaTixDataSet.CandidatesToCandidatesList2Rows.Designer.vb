Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CandidatesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrency1Null() As Boolean
            Return Me.IsNull(Me.tableCandidates.Currency1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrency1Null()
            Me(Me.tableCandidates.Currency1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrency2Null() As Boolean
            Return Me.IsNull(Me.tableCandidates.Currency2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrency2Null()
            Me(Me.tableCandidates.Currency2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrency3Null() As Boolean
            Return Me.IsNull(Me.tableCandidates.Currency3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrency3Null()
            Me(Me.tableCandidates.Currency3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationality2Null() As Boolean
            Return Me.IsNull(Me.tableCandidates.Nationality2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationality2Null()
            Me(Me.tableCandidates.Nationality2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoticePeriodNull() As Boolean
            Return Me.IsNull(Me.tableCandidates.NoticePeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoticePeriodNull()
            Me(Me.tableCandidates.NoticePeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastupdateNull() As Boolean
            Return Me.IsNull(Me.tableCandidates.LastupdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastupdateNull()
            Me(Me.tableCandidates.LastupdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CandidatesList2Row
        Inherits Global.System.Data.DataRow
        
        Private tableCandidatesList2 As CandidatesList2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCandidatesList2 = CType(Me.Table,CandidatesList2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShortListId() As String
            Get
                Return CType(Me(Me.tableCandidatesList2.ShortListIdColumn),String)
            End Get
            Set
                Me(Me.tableCandidatesList2.ShortListIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.JobNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobNumber' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.JobNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactId() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.ContactIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactId' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.ContactIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.DisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayName' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.DisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interested() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.InterestedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interested' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.InterestedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInterested() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.NotInterestedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotInterested' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.NotInterestedColumn) = value
            End Set
        End Property
        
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
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.UserNameColumn) = value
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
        Public Property UserId() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.UserIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserId' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.UserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientId() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.ClientIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientId' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.ClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.RegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegDate' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.RegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyId() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatesList2.CompanyIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyId' in table 'CandidatesList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatesList2.CompanyIdColumn) = value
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
        Public Function IsDateCVSentNull() As Boolean
            Return Me.IsNull(Me.tableCandidatesList2.DateCVSentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCVSentNull()
            Me(Me.tableCandidatesList2.DateCVSentColumn) = Global.System.Convert.DBNull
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
        
    End Class
    
End Class
