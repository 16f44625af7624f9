Option Strict Off
Option Explicit On

Partial Public Class NorsaTixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OperativesTimeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT1Hours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OT1HoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1Hours' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OT1HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT2Pay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OT2PayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2Pay' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OT2PayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT2Charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OT2ChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2Charge' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OT2ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT2Hours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OT2HoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2Hours' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OT2HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT3Pay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OT3PayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3Pay' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OT3PayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT3Charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OT3ChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3Charge' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OT3ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT3Hours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.OT3HoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3Hours' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.OT3HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeSheetNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.TimeSheetNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeSheetNo' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.TimeSheetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lastupdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.LastupdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lastupdate' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.LastupdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DayPremium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.DayPremiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayPremium' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.DayPremiumColumn) = value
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
        Public Property PayRollNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.PayRollNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayRollNotes' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.PayRollNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HoursOfWork() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.HoursOfWorkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursOfWork' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.HoursOfWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentMade() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOperativesTime.PaymentMadeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentMade' in table 'OperativesTime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperativesTime.PaymentMadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractIdNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.ContractIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractIdNull()
            Me(Me.tableOperativesTime.ContractIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperativeIdNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OperativeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperativeIdNull()
            Me(Me.tableOperativesTime.OperativeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobTitleNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.JobTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobTitleNull()
            Me(Me.tableOperativesTime.JobTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeekEndingNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.WeekEndingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeekEndingNull()
            Me(Me.tableOperativesTime.WeekEndingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableOperativesTime.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.MonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonNull()
            Me(Me.tableOperativesTime.MonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTueNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.TueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTueNull()
            Me(Me.tableOperativesTime.TueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWedNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.WedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWedNull()
            Me(Me.tableOperativesTime.WedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThuNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.ThuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThuNull()
            Me(Me.tableOperativesTime.ThuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFriNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.FriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFriNull()
            Me(Me.tableOperativesTime.FriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.SatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatNull()
            Me(Me.tableOperativesTime.SatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSunNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.SunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSunNull()
            Me(Me.tableOperativesTime.SunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayrollNoNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.PayrollNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayrollNoNull()
            Me(Me.tableOperativesTime.PayrollNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAYENull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.PAYEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAYENull()
            Me(Me.tableOperativesTime.PAYEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobileTelNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.MobileTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobileTelNull()
            Me(Me.tableOperativesTime.MobileTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBasicPayNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.BasicPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBasicPayNull()
            Me(Me.tableOperativesTime.BasicPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBasicChargeNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.BasicChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBasicChargeNull()
            Me(Me.tableOperativesTime.BasicChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBasicHoursNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.BasicHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBasicHoursNull()
            Me(Me.tableOperativesTime.BasicHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT1PayNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OT1PayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT1PayNull()
            Me(Me.tableOperativesTime.OT1PayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT1ChargeNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OT1ChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT1ChargeNull()
            Me(Me.tableOperativesTime.OT1ChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT1HoursNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OT1HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT1HoursNull()
            Me(Me.tableOperativesTime.OT1HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT2PayNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OT2PayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT2PayNull()
            Me(Me.tableOperativesTime.OT2PayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT2ChargeNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OT2ChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT2ChargeNull()
            Me(Me.tableOperativesTime.OT2ChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT2HoursNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OT2HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT2HoursNull()
            Me(Me.tableOperativesTime.OT2HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT3PayNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OT3PayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT3PayNull()
            Me(Me.tableOperativesTime.OT3PayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT3ChargeNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OT3ChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT3ChargeNull()
            Me(Me.tableOperativesTime.OT3ChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT3HoursNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OT3HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT3HoursNull()
            Me(Me.tableOperativesTime.OT3HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeSheetNoNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.TimeSheetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeSheetNoNull()
            Me(Me.tableOperativesTime.TimeSheetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tableOperativesTime.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastupdateNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.LastupdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastupdateNull()
            Me(Me.tableOperativesTime.LastupdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDayPremiumNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.DayPremiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDayPremiumNull()
            Me(Me.tableOperativesTime.DayPremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperativeNameNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.OperativeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperativeNameNull()
            Me(Me.tableOperativesTime.OperativeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayRollNotesNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.PayRollNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayRollNotesNull()
            Me(Me.tableOperativesTime.PayRollNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tableOperativesTime.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHoursOfWorkNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.HoursOfWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHoursOfWorkNull()
            Me(Me.tableOperativesTime.HoursOfWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentMadeNull() As Boolean
            Return Me.IsNull(Me.tableOperativesTime.PaymentMadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentMadeNull()
            Me(Me.tableOperativesTime.PaymentMadeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PlacementsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePlacements As PlacementsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlacements = CType(Me.Table,PlacementsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlacementId() As String
            Get
                Return CType(Me(Me.tablePlacements.PlacementIdColumn),String)
            End Get
            Set
                Me(Me.tablePlacements.PlacementIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlacements.CandFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandFirstName' in table 'Placements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlacements.CandFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlacements.CandLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandLastName' in table 'Placements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlacements.CandLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlacements.DisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayName' in table 'Placements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlacements.DisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactId() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlacements.ContactIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactId' in table 'Placements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlacements.ContactIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlacements.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'Placements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlacements.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientId() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlacements.ClientIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientId' in table 'Placements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlacements.ClientIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
