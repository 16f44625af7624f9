Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SgmtInstancesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SegmentId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSgmtInstances.SegmentIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegmentId' in table 'SgmtInstances' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSgmtInstances.SegmentIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObjectIdNull() As Boolean
            Return Me.IsNull(Me.tableSgmtInstances.ObjectIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObjectIdNull()
            Me(Me.tableSgmtInstances.ObjectIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSegmentIdNull() As Boolean
            Return Me.IsNull(Me.tableSgmtInstances.SegmentIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSegmentIdNull()
            Me(Me.tableSgmtInstances.SegmentIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SkillAliasesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSkillAliases As SkillAliasesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSkillAliases = CType(Me.Table,SkillAliasesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillAliasId() As String
            Get
                Return CType(Me(Me.tableSkillAliases.SkillAliasIdColumn),String)
            End Get
            Set
                Me(Me.tableSkillAliases.SkillAliasIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillAliases.SkillIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkillId' in table 'SkillAliases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillAliases.SkillIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillAlias() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillAliases.SkillAliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkillAlias' in table 'SkillAliases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillAliases.SkillAliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaseSensitive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSkillAliases.CaseSensitiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaseSensitive' in table 'SkillAliases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillAliases.CaseSensitiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkillIdNull() As Boolean
            Return Me.IsNull(Me.tableSkillAliases.SkillIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkillIdNull()
            Me(Me.tableSkillAliases.SkillIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkillAliasNull() As Boolean
            Return Me.IsNull(Me.tableSkillAliases.SkillAliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkillAliasNull()
            Me(Me.tableSkillAliases.SkillAliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaseSensitiveNull() As Boolean
            Return Me.IsNull(Me.tableSkillAliases.CaseSensitiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaseSensitiveNull()
            Me(Me.tableSkillAliases.CaseSensitiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SkillInstancesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSkillInstances As SkillInstancesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSkillInstances = CType(Me.Table,SkillInstancesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillInstId() As String
            Get
                Return CType(Me(Me.tableSkillInstances.SkillInstIdColumn),String)
            End Get
            Set
                Me(Me.tableSkillInstances.SkillInstIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObjectId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillInstances.ObjectIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObjectId' in table 'SkillInstances' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillInstances.ObjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillInstances.SkillIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkillId' in table 'SkillInstances' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillInstances.SkillIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HitsCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSkillInstances.HitsCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HitsCount' in table 'SkillInstances' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillInstances.HitsCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObjectIdNull() As Boolean
            Return Me.IsNull(Me.tableSkillInstances.ObjectIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObjectIdNull()
            Me(Me.tableSkillInstances.ObjectIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkillIdNull() As Boolean
            Return Me.IsNull(Me.tableSkillInstances.SkillIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkillIdNull()
            Me(Me.tableSkillInstances.SkillIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHitsCountNull() As Boolean
            Return Me.IsNull(Me.tableSkillInstances.HitsCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHitsCountNull()
            Me(Me.tableSkillInstances.HitsCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SkillsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSkills As SkillsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSkills = CType(Me.Table,SkillsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillId() As String
            Get
                Return CType(Me(Me.tableSkills.SkillIdColumn),String)
            End Get
            Set
                Me(Me.tableSkills.SkillIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Skill() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkills.SkillColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skill' in table 'Skills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkills.SkillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSkills.SkillTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkillType' in table 'Skills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkills.SkillTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SectorId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkills.SectorIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SectorId' in table 'Skills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkills.SectorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackColour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSkills.BackColourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackColour' in table 'Skills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSkills.BackColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkillNull() As Boolean
            Return Me.IsNull(Me.tableSkills.SkillColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkillNull()
            Me(Me.tableSkills.SkillColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkillTypeNull() As Boolean
            Return Me.IsNull(Me.tableSkills.SkillTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkillTypeNull()
            Me(Me.tableSkills.SkillTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectorIdNull() As Boolean
            Return Me.IsNull(Me.tableSkills.SectorIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectorIdNull()
            Me(Me.tableSkills.SectorIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackColourNull() As Boolean
            Return Me.IsNull(Me.tableSkills.BackColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackColourNull()
            Me(Me.tableSkills.BackColourColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SMSTextsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSMSTexts As SMSTextsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSMSTexts = CType(Me.Table,SMSTextsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMSTextId() As String
            Get
                Return CType(Me(Me.tableSMSTexts.SMSTextIdColumn),String)
            End Get
            Set
                Me(Me.tableSMSTexts.SMSTextIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KeyWord() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSTexts.KeyWordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyWord' in table 'SMSTexts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSTexts.KeyWordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSTexts.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'SMSTexts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSTexts.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSTexts.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text' in table 'SMSTexts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSTexts.TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSTexts.UserIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserId' in table 'SMSTexts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSTexts.UserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeyWordNull() As Boolean
            Return Me.IsNull(Me.tableSMSTexts.KeyWordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeyWordNull()
            Me(Me.tableSMSTexts.KeyWordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableSMSTexts.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableSMSTexts.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTextNull() As Boolean
            Return Me.IsNull(Me.tableSMSTexts.TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTextNull()
            Me(Me.tableSMSTexts.TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIdNull() As Boolean
            Return Me.IsNull(Me.tableSMSTexts.UserIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIdNull()
            Me(Me.tableSMSTexts.UserIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableStatus As StatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatus = CType(Me.Table,StatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusId() As String
            Get
                Return CType(Me(Me.tableStatus.StatusIdColumn),String)
            End Get
            Set
                Me(Me.tableStatus.StatusIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStatus.StatusTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusType' in table 'Status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatus.StatusTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatus.StatusValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusValue' in table 'Status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatus.StatusValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackColour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStatus.BackColourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackColour' in table 'Status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatus.BackColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusTypeNull() As Boolean
            Return Me.IsNull(Me.tableStatus.StatusTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusTypeNull()
            Me(Me.tableStatus.StatusTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusValueNull() As Boolean
            Return Me.IsNull(Me.tableStatus.StatusValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusValueNull()
            Me(Me.tableStatus.StatusValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackColourNull() As Boolean
            Return Me.IsNull(Me.tableStatus.BackColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackColourNull()
            Me(Me.tableStatus.BackColourColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TeamsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTeams As TeamsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTeams = CType(Me.Table,TeamsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TeamId() As String
            Get
                Return CType(Me(Me.tableTeams.TeamIdColumn),String)
            End Get
            Set
                Me(Me.tableTeams.TeamIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TeamName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams.TeamNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TeamName' in table 'Teams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams.TeamNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TeamManager() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams.TeamManagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TeamManager' in table 'Teams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams.TeamManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Teams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTeams.LastUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdate' in table 'Teams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams.LastUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNameNull() As Boolean
            Return Me.IsNull(Me.tableTeams.TeamNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNameNull()
            Me(Me.tableTeams.TeamNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamManagerNull() As Boolean
            Return Me.IsNull(Me.tableTeams.TeamManagerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamManagerNull()
            Me(Me.tableTeams.TeamManagerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableTeams.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableTeams.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastUpdateNull() As Boolean
            Return Me.IsNull(Me.tableTeams.LastUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastUpdateNull()
            Me(Me.tableTeams.LastUpdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TitlesRow
        Inherits Global.System.Data.DataRow
        
        Private tableTitles As TitlesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTitles = CType(Me.Table,TitlesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TitleId() As String
            Get
                Return CType(Me(Me.tableTitles.TitleIdColumn),String)
            End Get
            Set
                Me(Me.tableTitles.TitleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableTitles.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'Titles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTitles.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableTitles.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableTitles.TitleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
