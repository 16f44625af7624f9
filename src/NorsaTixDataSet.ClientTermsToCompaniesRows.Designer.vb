Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientTermsRow
        Inherits Global.System.Data.DataRow
        
        Private tableClientTerms As ClientTermsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lastupdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientTerms.LastupdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lastupdate' in table 'ClientTerms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientTerms.LastupdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateAgreedNull() As Boolean
            Return Me.IsNull(Me.tableClientTerms.DateAgreedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateAgreedNull()
            Me(Me.tableClientTerms.DateAgreedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeeNull() As Boolean
            Return Me.IsNull(Me.tableClientTerms.FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeeNull()
            Me(Me.tableClientTerms.FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentTermsNull() As Boolean
            Return Me.IsNull(Me.tableClientTerms.PaymentTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentTermsNull()
            Me(Me.tableClientTerms.PaymentTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReviewDateNull() As Boolean
            Return Me.IsNull(Me.tableClientTerms.ReviewDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReviewDateNull()
            Me(Me.tableClientTerms.ReviewDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRebatePeriodNull() As Boolean
            Return Me.IsNull(Me.tableClientTerms.RebatePeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRebatePeriodNull()
            Me(Me.tableClientTerms.RebatePeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableClientTerms.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableClientTerms.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastupdateNull() As Boolean
            Return Me.IsNull(Me.tableClientTerms.LastupdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastupdateNull()
            Me(Me.tableClientTerms.LastupdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CompaniesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompanies As CompaniesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompanies = CType(Me.Table,CompaniesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyId() As String
            Get
                Return CType(Me(Me.tableCompanies.CompanyIdColumn),String)
            End Get
            Set
                Me(Me.tableCompanies.CompanyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.WebSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebSite' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.WebSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.TelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelNo' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.TelNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sector() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.SectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sector' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.SectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanySkills() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.CompanySkillsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanySkills' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.CompanySkillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.CompanyLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyLog' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.CompanyLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserId() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.UserIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserId' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.UserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Owner() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.OwnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Owner' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.OwnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.RegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegDate' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.RegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lastupdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.LastupdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lastupdate' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.LastupdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postcode' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.PostcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HotList() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.HotListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HotList' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.HotListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MoreOnFile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.MoreOnFileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoreOnFile' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.MoreOnFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyRegNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.CompanyRegNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyRegNo' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.CompanyRegNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VATNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.VATNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VATNo' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.VATNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountsContact() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.AccountsContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountsContact' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.AccountsContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountsId() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.AccountsIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountsId' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.AccountsIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GridEast() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.GridEastColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GridEast' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.GridEastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GridNorth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.GridNorthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GridNorth' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.GridNorthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Longitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.LongitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Longitude' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.LongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.LatitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Latitude' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.LatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Segment() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.SegmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Segment' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.SegmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HasSkills() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.HasSkillsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HasSkills' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.HasSkillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateNextCall() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.DateNextCallColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateNextCall' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.DateNextCallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeadCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.HeadCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeadCount' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.HeadCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParentCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.ParentCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentCompany' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.ParentCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TermsAgreed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompanies.TermsAgreedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermsAgreed' in table 'Companies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanies.TermsAgreedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableCompanies.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableCompanies.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebSiteNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.WebSiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebSiteNull()
            Me(Me.tableCompanies.WebSiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNoNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.TelNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNoNull()
            Me(Me.tableCompanies.TelNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectorNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.SectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectorNull()
            Me(Me.tableCompanies.SectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanySkillsNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.CompanySkillsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanySkillsNull()
            Me(Me.tableCompanies.CompanySkillsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyLogNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.CompanyLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyLogNull()
            Me(Me.tableCompanies.CompanyLogColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIdNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.UserIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIdNull()
            Me(Me.tableCompanies.UserIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwnerNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.OwnerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwnerNull()
            Me(Me.tableCompanies.OwnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegDateNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.RegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegDateNull()
            Me(Me.tableCompanies.RegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastupdateNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.LastupdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastupdateNull()
            Me(Me.tableCompanies.LastupdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostcodeNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.PostcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostcodeNull()
            Me(Me.tableCompanies.PostcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHotListNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.HotListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHotListNull()
            Me(Me.tableCompanies.HotListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoreOnFileNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.MoreOnFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoreOnFileNull()
            Me(Me.tableCompanies.MoreOnFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyRegNoNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.CompanyRegNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyRegNoNull()
            Me(Me.tableCompanies.CompanyRegNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVATNoNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.VATNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVATNoNull()
            Me(Me.tableCompanies.VATNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountsContactNull() As Boolean
            Return Me.IsNull(Me.tableCompanies.AccountsContactColumn)
        End Function
        
    End Class
    
End Class
