Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CandidateRefsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCandidateRefs = CType(Me.Table,CandidateRefsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefsId() As String
            Get
                Return CType(Me(Me.tableCandidateRefs.RefsIdColumn),String)
            End Get
            Set
                Me(Me.tableCandidateRefs.RefsIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRBNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.CRBNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRBNo' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.CRBNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRBSentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.CRBSentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRBSentDate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.CRBSentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRBIssuedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.CRBIssuedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRBIssuedDate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.CRBIssuedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRBExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.CRBExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRBExpiryDate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.CRBExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GTCCheckedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.GTCCheckedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GTCCheckedDate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.GTCCheckedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L99CheckedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.L99CheckedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L99CheckedDate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.L99CheckedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref1SentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.Ref1SentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref1SentDate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.Ref1SentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref1ReceivedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.Ref1ReceivedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref1ReceivedDate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.Ref1ReceivedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref1Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.Ref1StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref1Status' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.Ref1StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref2SentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.Ref2SentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref2SentDate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.Ref2SentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref2ReceivedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.Ref2ReceivedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref2ReceivedDate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.Ref2ReceivedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref2Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.Ref2StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref2Status' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.Ref2StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.IDNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDNo' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.IDNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkPermitRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.WorkPermitRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkPermitRef' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.WorkPermitRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkPermitExpires() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.WorkPermitExpiresColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkPermitExpires' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.WorkPermitExpiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkPermitRequired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.WorkPermitRequiredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkPermitRequired' in table 'CandidateRefs' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.WorkPermitRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PassportNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.PassportNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassportNo' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.PassportNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidateRefs.LastUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdate' in table 'CandidateRefs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateRefs.LastUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCRBNoNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.CRBNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCRBNoNull()
            Me(Me.tableCandidateRefs.CRBNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCRBSentDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.CRBSentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCRBSentDateNull()
            Me(Me.tableCandidateRefs.CRBSentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCRBIssuedDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.CRBIssuedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCRBIssuedDateNull()
            Me(Me.tableCandidateRefs.CRBIssuedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCRBExpiryDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.CRBExpiryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCRBExpiryDateNull()
            Me(Me.tableCandidateRefs.CRBExpiryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGTCCheckedDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.GTCCheckedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGTCCheckedDateNull()
            Me(Me.tableCandidateRefs.GTCCheckedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL99CheckedDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.L99CheckedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL99CheckedDateNull()
            Me(Me.tableCandidateRefs.L99CheckedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef1SentDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.Ref1SentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef1SentDateNull()
            Me(Me.tableCandidateRefs.Ref1SentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef1ReceivedDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.Ref1ReceivedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef1ReceivedDateNull()
            Me(Me.tableCandidateRefs.Ref1ReceivedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef1StatusNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.Ref1StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef1StatusNull()
            Me(Me.tableCandidateRefs.Ref1StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef2SentDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.Ref2SentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef2SentDateNull()
            Me(Me.tableCandidateRefs.Ref2SentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef2ReceivedDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.Ref2ReceivedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef2ReceivedDateNull()
            Me(Me.tableCandidateRefs.Ref2ReceivedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef2StatusNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.Ref2StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef2StatusNull()
            Me(Me.tableCandidateRefs.Ref2StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNoNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.IDNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNoNull()
            Me(Me.tableCandidateRefs.IDNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkPermitRefNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.WorkPermitRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkPermitRefNull()
            Me(Me.tableCandidateRefs.WorkPermitRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkPermitExpiresNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.WorkPermitExpiresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkPermitExpiresNull()
            Me(Me.tableCandidateRefs.WorkPermitExpiresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkPermitRequiredNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.WorkPermitRequiredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkPermitRequiredNull()
            Me(Me.tableCandidateRefs.WorkPermitRequiredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassportNoNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.PassportNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassportNoNull()
            Me(Me.tableCandidateRefs.PassportNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastUpdateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateRefs.LastUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastUpdateNull()
            Me(Me.tableCandidateRefs.LastUpdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CandidatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCandidates As CandidatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCandidates = CType(Me.Table,CandidatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactId() As String
            Get
                Return CType(Me(Me.tableCandidates.ContactIdColumn),String)
            End Get
            Set
                Me(Me.tableCandidates.ContactIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descriptor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.DescriptorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descriptor' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.DescriptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.DoBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoB' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.DoBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NINumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.NINumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NINumber' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.NINumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.NationalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nationality' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.NationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkPermitRequired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.WorkPermitRequiredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkPermitRequired' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.WorkPermitRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Availability() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.AvailabilityColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Availability' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.AvailabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DriveLicence() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.DriveLicenceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriveLicence' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.DriveLicenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanRelocate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.CanRelocateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanRelocate' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.CanRelocateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefsChecked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.RefsCheckedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefsChecked' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.RefsCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.PlacedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Placed' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.PlacedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PermanentJob() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.PermanentJobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PermanentJob' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.PermanentJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullTimeJob() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidates.FullTimeJobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullTimeJob' in table 'Candidates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidates.FullTimeJobColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
