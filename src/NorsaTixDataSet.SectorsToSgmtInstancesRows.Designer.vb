Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class SectorsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSectorNull()
            Me(Me.tableSectors.SectorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SegmentsRow
        Inherits Global.System.Data.DataRow

        Private tableSegments As SegmentsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSegments = CType(Me.Table, SegmentsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SegmentId() As String
            Get
                Return CType(Me(Me.tableSegments.SegmentIdColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableSegments.SegmentIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Segment() As String
            Get
                Try
                    Return CType(Me(Me.tableSegments.SegmentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Segment' in table 'Segments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSegments.SegmentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SectorId() As String
            Get
                Try
                    Return CType(Me(Me.tableSegments.SectorIdColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SectorId' in table 'Segments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSegments.SectorIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSegmentNull() As Boolean
            Return Me.IsNull(Me.tableSegments.SegmentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSegmentNull()
            Me(Me.tableSegments.SegmentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSectorIdNull() As Boolean
            Return Me.IsNull(Me.tableSegments.SectorIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSectorIdNull()
            Me(Me.tableSegments.SectorIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class ServicesRow
        Inherits Global.System.Data.DataRow

        Private tableServices As ServicesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServices = CType(Me.Table, ServicesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ServiceId() As String
            Get
                Return CType(Me(Me.tableServices.ServiceIdColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.ServiceIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ServiceName() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.ServiceNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceName' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.ServiceNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ServiceType() As Integer
            Get
                Try
                    Return CType(Me(Me.tableServices.ServiceTypeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceType' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableServices.ServiceTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ServiceProvider() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.ServiceProviderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceProvider' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.ServiceProviderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ConnectionString() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.ConnectionStringColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionString' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.ConnectionStringColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LogonName() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.LogonNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogonName' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.LogonNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Password() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.PasswordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.PasswordColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AuthorisationCode() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.AuthorisationCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuthorisationCode' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.AuthorisationCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SiteCode() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.SiteCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteCode' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.SiteCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ExpiryDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableServices.ExpiryDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpiryDate' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableServices.ExpiryDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.StatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.StatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UsersLicenced() As Integer
            Get
                Try
                    Return CType(Me(Me.tableServices.UsersLicencedColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsersLicenced' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableServices.UsersLicencedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Version() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.VersionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.VersionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableServices.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableServices.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BackupTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableServices.BackupTimeColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackupTime' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableServices.BackupTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LastBackup() As Date
            Get
                Try
                    Return CType(Me(Me.tableServices.LastBackupColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastBackup' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableServices.LastBackupColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsServiceNameNull() As Boolean
            Return Me.IsNull(Me.tableServices.ServiceNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetServiceNameNull()
            Me(Me.tableServices.ServiceNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsServiceTypeNull() As Boolean
            Return Me.IsNull(Me.tableServices.ServiceTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetServiceTypeNull()
            Me(Me.tableServices.ServiceTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsServiceProviderNull() As Boolean
            Return Me.IsNull(Me.tableServices.ServiceProviderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetServiceProviderNull()
            Me(Me.tableServices.ServiceProviderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsConnectionStringNull() As Boolean
            Return Me.IsNull(Me.tableServices.ConnectionStringColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetConnectionStringNull()
            Me(Me.tableServices.ConnectionStringColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLogonNameNull() As Boolean
            Return Me.IsNull(Me.tableServices.LogonNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLogonNameNull()
            Me(Me.tableServices.LogonNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableServices.PasswordColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPasswordNull()
            Me(Me.tableServices.PasswordColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAuthorisationCodeNull() As Boolean
            Return Me.IsNull(Me.tableServices.AuthorisationCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAuthorisationCodeNull()
            Me(Me.tableServices.AuthorisationCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSiteCodeNull() As Boolean
            Return Me.IsNull(Me.tableServices.SiteCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSiteCodeNull()
            Me(Me.tableServices.SiteCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpiryDateNull() As Boolean
            Return Me.IsNull(Me.tableServices.ExpiryDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpiryDateNull()
            Me(Me.tableServices.ExpiryDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableServices.StatusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatusNull()
            Me(Me.tableServices.StatusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUsersLicencedNull() As Boolean
            Return Me.IsNull(Me.tableServices.UsersLicencedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUsersLicencedNull()
            Me(Me.tableServices.UsersLicencedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVersionNull() As Boolean
            Return Me.IsNull(Me.tableServices.VersionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVersionNull()
            Me(Me.tableServices.VersionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableServices.DescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tableServices.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBackupTimeNull() As Boolean
            Return Me.IsNull(Me.tableServices.BackupTimeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBackupTimeNull()
            Me(Me.tableServices.BackupTimeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLastBackupNull() As Boolean
            Return Me.IsNull(Me.tableServices.LastBackupColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLastBackupNull()
            Me(Me.tableServices.LastBackupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SettingsRow
        Inherits Global.System.Data.DataRow

        Private tableSettings As SettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSettings = CType(Me.Table, SettingsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SettingsId() As String
            Get
                Return CType(Me(Me.tableSettings.SettingsIdColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableSettings.SettingsIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSettings.IdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSettings.IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserName() As String
            Get
                Try
                    Return CType(Me(Me.tableSettings.UserNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSettings.UserNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StrValue1() As String
            Get
                Try
                    Return CType(Me(Me.tableSettings.StrValue1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StrValue1' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSettings.StrValue1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StrValue2() As String
            Get
                Try
                    Return CType(Me(Me.tableSettings.StrValue2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StrValue2' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSettings.StrValue2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BoolValue1() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableSettings.BoolValue1Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoolValue1' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableSettings.BoolValue1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IntValue1() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSettings.IntValue1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntValue1' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSettings.IntValue1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SettingDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSettings.SettingDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettingDate' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSettings.SettingDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserId() As String
            Get
                Try
                    Return CType(Me(Me.tableSettings.UserIdColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserId' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSettings.UserIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableSettings.IdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdNull()
            Me(Me.tableSettings.IdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableSettings.UserNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUserNameNull()
            Me(Me.tableSettings.UserNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStrValue1Null() As Boolean
            Return Me.IsNull(Me.tableSettings.StrValue1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStrValue1Null()
            Me(Me.tableSettings.StrValue1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStrValue2Null() As Boolean
            Return Me.IsNull(Me.tableSettings.StrValue2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStrValue2Null()
            Me(Me.tableSettings.StrValue2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBoolValue1Null() As Boolean
            Return Me.IsNull(Me.tableSettings.BoolValue1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBoolValue1Null()
            Me(Me.tableSettings.BoolValue1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIntValue1Null() As Boolean
            Return Me.IsNull(Me.tableSettings.IntValue1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIntValue1Null()
            Me(Me.tableSettings.IntValue1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSettingDateNull() As Boolean
            Return Me.IsNull(Me.tableSettings.SettingDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSettingDateNull()
            Me(Me.tableSettings.SettingDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUserIdNull() As Boolean
            Return Me.IsNull(Me.tableSettings.UserIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUserIdNull()
            Me(Me.tableSettings.UserIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SgmtInstancesRow
        Inherits Global.System.Data.DataRow

        Private tableSgmtInstances As SgmtInstancesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSgmtInstances = CType(Me.Table, SgmtInstancesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SgmtInstId() As String
            Get
                Return CType(Me(Me.tableSgmtInstances.SgmtInstIdColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableSgmtInstances.SgmtInstIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ObjectId() As String
            Get
                Try
                    Return CType(Me(Me.tableSgmtInstances.ObjectIdColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObjectId' in table 'SgmtInstances' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSgmtInstances.ObjectIdColumn) = value
            End Set
        End Property
    End Class

End Class
