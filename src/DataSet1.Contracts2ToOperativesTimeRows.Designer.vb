Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Contracts2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PurchaseRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.PurchaseRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseRef' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.PurchaseRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Username() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.UsernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Username' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Payplan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.PayplanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payplan' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.PayplanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StandardHours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.StandardHoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StandardHours' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.StandardHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lastupdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.LastupdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lastupdate' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.LastupdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.ReportToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportTo' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.ReportToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoicesTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.InvoicesToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoicesTo' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.InvoicesToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.ClientAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientAccount' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.ClientAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.SiteReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteReference' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.SiteReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyIdNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.CompanyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyIdNull()
            Me(Me.tableContracts2.CompanyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableContracts2.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientIdNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.ClientIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientIdNull()
            Me(Me.tableContracts2.ClientIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayNameNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.DisplayNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayNameNull()
            Me(Me.tableContracts2.DisplayNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tableContracts2.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPurchaseRefNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.PurchaseRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPurchaseRefNull()
            Me(Me.tableContracts2.PurchaseRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationNull()
            Me(Me.tableContracts2.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsernameNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.UsernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsernameNull()
            Me(Me.tableContracts2.UsernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayplanNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.PayplanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayplanNull()
            Me(Me.tableContracts2.PayplanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStandardHoursNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.StandardHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStandardHoursNull()
            Me(Me.tableContracts2.StandardHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableContracts2.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableContracts2.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableContracts2.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastupdateNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.LastupdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastupdateNull()
            Me(Me.tableContracts2.LastupdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportToNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.ReportToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportToNull()
            Me(Me.tableContracts2.ReportToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoicesToNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.InvoicesToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoicesToNull()
            Me(Me.tableContracts2.InvoicesToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tableContracts2.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tableContracts2.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientAccountNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.ClientAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientAccountNull()
            Me(Me.tableContracts2.ClientAccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteReferenceNull() As Boolean
            Return Me.IsNull(Me.tableContracts2.SiteReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteReferenceNull()
            Me(Me.tableContracts2.SiteReferenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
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
        Public Property [Key]() As String
            Get
                Return CType(Me(Me.tableOperativesTime.KeyColumn),String)
            End Get
            Set
                Me(Me.tableOperativesTime.KeyColumn) = value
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
        Public Property OperativeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OperativeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperativeName' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OperativeNameColumn) = value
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
        
    End Class
    
End Class
