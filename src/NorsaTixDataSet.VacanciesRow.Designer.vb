Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VacanciesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.RegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegDate' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.RegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VacancyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.VacancyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VacancyType' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.VacancyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VacancyDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.VacancyDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VacancyDetails' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.VacancyDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KeySkills() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.KeySkillsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeySkills' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.KeySkillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PermanentJob() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.PermanentJobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PermanentJob' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.PermanentJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.LastUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdate' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.LastUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PermTemp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.PermTempColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PermTemp' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.PermTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullPart() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.FullPartColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullPart' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.FullPartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VacanciesCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.VacanciesCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VacanciesCount' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.VacanciesCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salary() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.SalaryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salary' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.SalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salary1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.Salary1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salary1' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.Salary1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Benefits() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.BenefitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Benefits' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.BenefitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullTimeJob() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.FullTimeJobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullTimeJob' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.FullTimeJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fee() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.FeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fee' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.FeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JCRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.JCRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JCRef' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.JCRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JCManager() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.JCManagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JCManager' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.JCManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JCTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.JCTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JCTel' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.JCTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VacancyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.VacancyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VacancyId' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.VacancyIdColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MoreOnFile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.MoreOnFileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoreOnFile' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.MoreOnFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GridEast() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.GridEastColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GridEast' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.GridEastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GridNorth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.GridNorthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GridNorth' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.GridNorthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Longitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.LongitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Longitude' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.LongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.LatitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Latitude' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.LatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Segment() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.SegmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Segment' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.SegmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetCVs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.TargetCVsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetCVs' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.TargetCVsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postcode' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.PostcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentTerms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.PaymentTermsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTerms' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.PaymentTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RebatePeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.RebatePeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebatePeriod' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.RebatePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserId() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.UserIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserId' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.UserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HasSkills() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.HasSkillsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HasSkills' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.HasSkillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.UserReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserReference' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.UserReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Currency1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.Currency1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency1' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.Currency1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Currency2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.Currency2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency2' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.Currency2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyId() As String
            Get
                Try 
                    Return CType(Me(Me.tableVacancies.CompanyIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyId' in table 'Vacancies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVacancies.CompanyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactIdNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.ContactIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactIdNull()
            Me(Me.tableVacancies.ContactIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableVacancies.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegDateNull() As Boolean
            Return Me.IsNull(Me.tableVacancies.RegDateColumn)
        End Function
        
    End Class
    
End Class
