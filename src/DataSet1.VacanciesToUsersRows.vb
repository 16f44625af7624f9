' Gives typed, per-column access to rows of the Vacancies, Position and Users tables held in
' DataSet1. Each property reads or writes the row's indexer through a column object taken from the
' row's owning typed table, and casts with CType on read. A read of a column holding DBNull fails:
' every getter except Position and UserName turns the resulting InvalidCastException into a
' StrongTypingException that names the column and table, while those two let it pass unchanged.
' The paired IsXNull and SetXNull methods test for and store DBNull, so callers test a nullable
' column before reading its property and use the Set method, not the property setter, to clear it.
' PositionRow and UsersRow store their owning typed table in Friend constructors that take a
' DataRowBuilder, and all their properties read column objects from that stored table.
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VacanciesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' JCManager reads and writes this row's JCManager column through the column object held by
        ''' tableVacancies. DebuggerNonUserCode makes the debugger step over this member, and the
        ''' same applies to every member below, when only user code is being debugged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JCManager() As String
            Get
                ' The Try only translates a failed cast. When the column holds DBNull, CType to
                ' String raises InvalidCastException, and the Catch wraps it so the message names
                ' the column and the table.
                Try 
                    Return CType(Me(Me.tableVacancies.JCManagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is kept as InnerException. For example, a row whose
                    ' JCManager is DBNull makes IsJCManagerNull return True and makes this getter
                    ' throw, so callers check first.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JCManager' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, so the owning table's column-change
                ' events fire and the column's type and constraints apply. To clear the column,
                ' call SetJCManagerNull, which stores DBNull.
                Me(Me.tableVacancies.JCManagerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' JCTel follows the same read, wrap and write pattern as JCManager, but on the JCTel
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JCTel() As String
            Get
                Try 
                    ' A stored String comes back exactly as loaded. The getter applies no trimming
                    ' or formatting.
                    Return CType(Me(Me.tableVacancies.JCTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JCTel' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.JCTelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so this getter has no value that means "unset". A row without a
        ''' LastUpdate can only be detected through IsLastUpdateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdate() As Date
            Get
                Try 
                    ' CType from Object to Date unboxes a stored Date. DBNull cannot convert, so
                    ' it raises the InvalidCastException that is caught below.
                    Return CType(Me(Me.tableVacancies.LastUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdate' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                ' To mark the timestamp as unknown, use SetLastUpdateNull rather than assigning
                ' any particular Date here.
                Me(Me.tableVacancies.LastUpdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VacancyId is held as text in this row, so leading zeros or other characters stored in
        ''' the column survive a read followed by a write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VacancyId() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.VacancyIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VacancyId' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter passes the value straight to the indexer. Any uniqueness or key rule
                ' on this column is enforced by the table, not by this row class.
                Me(Me.tableVacancies.VacancyIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Salary1 is a separate column from the one tested by IsSalaryNull. Each has its own null
        ''' test and clear method, so clearing one leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salary1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.Salary1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salary1' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.Salary1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReportTo reads and writes its column as plain text, with the same DBNull wrapping as the
        ''' other string properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.ReportToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportTo' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.ReportToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Site has no validation of its own. Any string accepted by the column can be written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Site() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Site' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.SiteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HoursofWork is typed as String, not as a number, so no arithmetic or range check happens
        ''' on read or write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HoursofWork() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.HoursofWorkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursofWork' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.HoursofWorkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Department reads back as the stored text, and a DBNull value becomes a
        ''' StrongTypingException naming 'Department'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Department() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.DepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Department' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.DepartmentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Associate and AssociateId are separate columns with separate null state, and this row
        ''' does nothing to keep them consistent with each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Associate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.AssociateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Associate' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.AssociateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AssociateId is held as a String. Comparisons made on what it returns are therefore text
        ''' comparisons.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssociateId() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.AssociateIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssociateId' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.AssociateIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull MoreOnFile throws instead of returning False, so "unset" and False stay
        ''' distinct. IsMoreOnFileNull tells the two apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MoreOnFile() As Boolean
            Get
                Try 
                    ' CType to Boolean unboxes a stored Boolean. Only the InvalidCastException
                    ' case is rewrapped, and any other exception passes through unchanged.
                    Return CType(Me(Me.tableVacancies.MoreOnFileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoreOnFile' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.MoreOnFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TargetCVs is a 64-bit Long. For example, a stored 12 reads back as 12L, while a DBNull
        ''' value throws rather than reading as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetCVs() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.TargetCVsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetCVs' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer argument is widened to Long by VB before this setter runs, so the
                ' value stored in the column keeps the Long type.
                Me(Me.tableVacancies.TargetCVsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsContactIdNull and SetContactIdNull begin the null-helper pairs. Each Is method returns
        ''' DataRow.IsNull for its column, and each Set method stores Convert.DBNull, which is the
        ''' same value as DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactIdNull() As Boolean
            ' DataRow.IsNull checks the row's current value for the column. It returns True only
            ' for DBNull, not for an empty string.
            Return Me.IsNull(Me.tableVacancies.ContactIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactIdNull()
            ' Storing DBNull goes through the same indexer as the property setters, so the
            ' column's AllowDBNull setting decides whether the write is accepted.
            Me(Me.tableVacancies.ContactIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Status has only a null test and clear method in this class. IsStatusNull is the way to
        ''' check it without touching its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableVacancies.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' UserName in Vacancies is a separate column from UserName in Users. Nulling one does not
        ''' affect the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableVacancies.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayNameNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.DisplayNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayNameNull()
            Me(Me.tableVacancies.DisplayNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobStatusNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.JobStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobStatusNull()
            Me(Me.tableVacancies.JobStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobTitleNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.JobTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobTitleNull()
            Me(Me.tableVacancies.JobTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPermTempNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.PermTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPermTempNull()
            Me(Me.tableVacancies.PermTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullPartNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.FullPartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullPartNull()
            Me(Me.tableVacancies.FullPartColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsVacanciesCountNull reports whether the count column holds DBNull. It does not report
        ''' whether the count is zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVacanciesCountNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.VacanciesCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVacanciesCountNull()
            Me(Me.tableVacancies.VacanciesCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectorNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.SectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectorNull()
            Me(Me.tableVacancies.SectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.CompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNull()
            Me(Me.tableVacancies.CompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationNull()
            Me(Me.tableVacancies.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsSalaryNull checks the Salary column only. Salary1 has its own pair further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalaryNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.SalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalaryNull()
            Me(Me.tableVacancies.SalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBenefitsNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.BenefitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBenefitsNull()
            Me(Me.tableVacancies.BenefitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' StartDate and EndDate are nulled and tested independently. Nothing in this row checks
        ''' that one comes before the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tableVacancies.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' SetEndDateNull below clears only EndDate and leaves StartDate as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tableVacancies.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegDateNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.RegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegDateNull()
            Me(Me.tableVacancies.RegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVacancyTypeNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.VacancyTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVacancyTypeNull()
            Me(Me.tableVacancies.VacancyTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVacancyDetailsNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.VacancyDetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVacancyDetailsNull()
            Me(Me.tableVacancies.VacancyDetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeySkillsNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.KeySkillsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeySkillsNull()
            Me(Me.tableVacancies.KeySkillsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' PermanentJob and PermTemp are separate columns, as are FullTimeJob and FullPart, each
        ''' with its own null state. This row does not link them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPermanentJobNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.PermanentJobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPermanentJobNull()
            Me(Me.tableVacancies.PermanentJobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullTimeJobNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.FullTimeJobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullTimeJobNull()
            Me(Me.tableVacancies.FullTimeJobColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsFeeNull reports DBNull only, so a Fee stored as zero or an empty string returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeeNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeeNull()
            Me(Me.tableVacancies.FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJCRefNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.JCRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJCRefNull()
            Me(Me.tableVacancies.JCRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsJCManagerNull is the check to make before reading JCManager, whose getter throws on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJCManagerNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.JCManagerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJCManagerNull()
            ' After this call, IsJCManagerNull returns True and the JCManager getter throws until
            ' a value is assigned again.
            Me(Me.tableVacancies.JCManagerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJCTelNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.JCTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJCTelNull()
            Me(Me.tableVacancies.JCTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsLastUpdateNull guards the LastUpdate getter, which has no Date value that could stand
        ''' for "missing".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastUpdateNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.LastUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastUpdateNull()
            Me(Me.tableVacancies.LastUpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsVacancyIdNull returns True for DBNull only. An empty VacancyId string counts as a
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVacancyIdNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.VacancyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVacancyIdNull()
            Me(Me.tableVacancies.VacancyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsSalary1Null concerns Salary1 only, matching the separate pair for Salary above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalary1Null() As Boolean
            Return Me.IsNull(Me.tableVacancies.Salary1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalary1Null()
            Me(Me.tableVacancies.Salary1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportToNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.ReportToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportToNull()
            Me(Me.tableVacancies.ReportToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.SiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNull()
            Me(Me.tableVacancies.SiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHoursofWorkNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.HoursofWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHoursofWorkNull()
            Me(Me.tableVacancies.HoursofWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.DepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNull()
            Me(Me.tableVacancies.DepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssociateNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.AssociateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssociateNull()
            Me(Me.tableVacancies.AssociateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssociateIdNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.AssociateIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssociateIdNull()
            Me(Me.tableVacancies.AssociateIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, after SetMoreOnFileNull, IsMoreOnFileNull returns True and MoreOnFile
        ''' throws. Assigning False afterwards makes IsMoreOnFileNull return False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoreOnFileNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.MoreOnFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoreOnFileNull()
            Me(Me.tableVacancies.MoreOnFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsTargetCVsNull lets callers tell a missing target apart from a stored value before
        ''' reading the Long property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTargetCVsNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.TargetCVsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTargetCVsNull()
            Me(Me.tableVacancies.TargetCVsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PositionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' tablePosition holds the owning PositionDataTable, so each property reaches its column
        ''' objects without recasting Me.Table on every access.
        ''' </summary>
        Private tablePosition As PositionDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so code outside this assembly cannot construct a PositionRow
        ''' directly. The DataRowBuilder supplies the table and record that the base DataRow binds
        ''' to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This cast has to follow MyBase.New, because Me.Table is set only when the base
            ' constructor binds the row to its builder's table. A builder from any other table
            ' type makes the cast throw InvalidCastException.
            Me.tablePosition = CType(Me.Table,PositionDataTable)
        End Sub
        
        ''' <summary>
        ''' The Position getter has no Try, so a DBNull here surfaces as a bare InvalidCastException
        ''' rather than a StrongTypingException. This class has no IsPositionNull to test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Return CType(Me(Me.tablePosition.PositionColumn),String)
            End Get
            Set
                Me(Me.tablePosition.PositionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PositionCode is an Integer that can be DBNull. Its getter wraps the cast failure with
        ''' the column and table names, unlike Position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PositionCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePosition.PositionCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PositionCode' in table 'Position' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition.PositionCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PositionCode is the only Position column with a null test and clear method in this
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionCodeNull() As Boolean
            Return Me.IsNull(Me.tablePosition.PositionCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionCodeNull()
            ' After this call, reading PositionCode throws StrongTypingException until an Integer
            ' is assigned again.
            Me(Me.tablePosition.PositionCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The Friend constructor binds the row to its UsersDataTable through the builder, as
        ''' PositionRow does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' tableUsers supplies the column objects used by every property below. The cast throws
            ' InvalidCastException if the builder's table is not a UsersDataTable.
            Me.tableUsers = CType(Me.Table,UsersDataTable)
        End Sub
        
        ''' <summary>
        ''' Like Position, UserName has no Try, so a DBNull value raises InvalidCastException
        ''' directly instead of a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Return CType(Me(Me.tableUsers.UserNameColumn),String)
            End Get
            Set
                Me(Me.tableUsers.UserNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Password is read and written as the column's stored string. The row applies no
        ''' transformation, so callers see whatever form was loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.PasswordColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShortUser is a separate column from UserName. Setting one does not change the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShortUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.ShortUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShortUser' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.ShortUserColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BackColour is stored as an Integer, and the row does not interpret the number. A DBNull
        ''' value throws rather than reading as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackColour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsers.BackColourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackColour' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.BackColourColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ForeColour uses the same Integer storage and DBNull wrapping as BackColour, on its own
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForeColour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsers.ForeColourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForeColour' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.ForeColourColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' QuesOnClose throws on DBNull instead of reading as False, so a caller wanting a default
        ''' must catch the exception or check for null through the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuesOnClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.QuesOnCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuesOnClose' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.QuesOnCloseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Email is stored as given. The row performs no format check on read or write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UIStyle returns the stored string unchanged, and a DBNull value becomes a
        ''' StrongTypingException naming 'UIStyle' in 'Users'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UIStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.UIStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UIStyle' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.UIStyleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
