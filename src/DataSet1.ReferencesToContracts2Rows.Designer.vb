Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReferencesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref1ReceivedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReferences.Ref1ReceivedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref1ReceivedDate' in table 'References' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferences.Ref1ReceivedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref1Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableReferences.Ref1StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref1Status' in table 'References' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferences.Ref1StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref2SentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReferences.Ref2SentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref2SentDate' in table 'References' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferences.Ref2SentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref2ReceivedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReferences.Ref2ReceivedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref2ReceivedDate' in table 'References' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferences.Ref2ReceivedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref2Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableReferences.Ref2StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref2Status' in table 'References' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferences.Ref2StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableReferences.IDNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDNo' in table 'References' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferences.IDNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PassportNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableReferences.PassportNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassportNo' in table 'References' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferences.PassportNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkPermitRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableReferences.WorkPermitRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkPermitRef' in table 'References' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferences.WorkPermitRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkPermitExpires() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReferences.WorkPermitExpiresColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkPermitExpires' in table 'References' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferences.WorkPermitExpiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCRBNoNull() As Boolean
            Return Me.IsNull(Me.tableReferences.CRBNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCRBNoNull()
            Me(Me.tableReferences.CRBNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCRBSentDateNull() As Boolean
            Return Me.IsNull(Me.tableReferences.CRBSentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCRBSentDateNull()
            Me(Me.tableReferences.CRBSentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCRBIssuedDateNull() As Boolean
            Return Me.IsNull(Me.tableReferences.CRBIssuedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCRBIssuedDateNull()
            Me(Me.tableReferences.CRBIssuedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCRBExpiryDateNull() As Boolean
            Return Me.IsNull(Me.tableReferences.CRBExpiryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCRBExpiryDateNull()
            Me(Me.tableReferences.CRBExpiryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGTCCheckedDateNull() As Boolean
            Return Me.IsNull(Me.tableReferences.GTCCheckedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGTCCheckedDateNull()
            Me(Me.tableReferences.GTCCheckedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL99CheckedDateNull() As Boolean
            Return Me.IsNull(Me.tableReferences.L99CheckedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL99CheckedDateNull()
            Me(Me.tableReferences.L99CheckedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef1SentDateNull() As Boolean
            Return Me.IsNull(Me.tableReferences.Ref1SentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef1SentDateNull()
            Me(Me.tableReferences.Ref1SentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef1ReceivedDateNull() As Boolean
            Return Me.IsNull(Me.tableReferences.Ref1ReceivedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef1ReceivedDateNull()
            Me(Me.tableReferences.Ref1ReceivedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef1StatusNull() As Boolean
            Return Me.IsNull(Me.tableReferences.Ref1StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef1StatusNull()
            Me(Me.tableReferences.Ref1StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef2SentDateNull() As Boolean
            Return Me.IsNull(Me.tableReferences.Ref2SentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef2SentDateNull()
            Me(Me.tableReferences.Ref2SentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef2ReceivedDateNull() As Boolean
            Return Me.IsNull(Me.tableReferences.Ref2ReceivedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef2ReceivedDateNull()
            Me(Me.tableReferences.Ref2ReceivedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef2StatusNull() As Boolean
            Return Me.IsNull(Me.tableReferences.Ref2StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef2StatusNull()
            Me(Me.tableReferences.Ref2StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNoNull() As Boolean
            Return Me.IsNull(Me.tableReferences.IDNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNoNull()
            Me(Me.tableReferences.IDNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassportNoNull() As Boolean
            Return Me.IsNull(Me.tableReferences.PassportNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassportNoNull()
            Me(Me.tableReferences.PassportNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkPermitRefNull() As Boolean
            Return Me.IsNull(Me.tableReferences.WorkPermitRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkPermitRefNull()
            Me(Me.tableReferences.WorkPermitRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkPermitExpiresNull() As Boolean
            Return Me.IsNull(Me.tableReferences.WorkPermitExpiresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkPermitExpiresNull()
            Me(Me.tableReferences.WorkPermitExpiresColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BankDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableBankDetails As BankDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBankDetails = CType(Me.Table,BankDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As String
            Get
                Return CType(Me(Me.tableBankDetails.KeyColumn),String)
            End Get
            Set
                Me(Me.tableBankDetails.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankName' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.BankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.BankAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAddr1' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.BankAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.BankAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAddr2' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.BankAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankAddr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.BankAddr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAddr3' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.BankAddr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.BankPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankPostCode' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.BankPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.SortCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortCode' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.SortCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.AccountNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountName' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.AccountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.AccountNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNo' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.AccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RollNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.RollNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RollNo' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.RollNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CISNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.CISNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CISNo' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.CISNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SwiftAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankDetails.SwiftAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SwiftAddress' in table 'BankDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankDetails.SwiftAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableBankDetails.BankNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankNameNull()
            Me(Me.tableBankDetails.BankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankAddr1Null() As Boolean
            Return Me.IsNull(Me.tableBankDetails.BankAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankAddr1Null()
            Me(Me.tableBankDetails.BankAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankAddr2Null() As Boolean
            Return Me.IsNull(Me.tableBankDetails.BankAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankAddr2Null()
            Me(Me.tableBankDetails.BankAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankAddr3Null() As Boolean
            Return Me.IsNull(Me.tableBankDetails.BankAddr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankAddr3Null()
            Me(Me.tableBankDetails.BankAddr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableBankDetails.BankPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankPostCodeNull()
            Me(Me.tableBankDetails.BankPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortCodeNull() As Boolean
            Return Me.IsNull(Me.tableBankDetails.SortCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortCodeNull()
            Me(Me.tableBankDetails.SortCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tableBankDetails.AccountNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNameNull()
            Me(Me.tableBankDetails.AccountNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNoNull() As Boolean
            Return Me.IsNull(Me.tableBankDetails.AccountNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNoNull()
            Me(Me.tableBankDetails.AccountNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRollNoNull() As Boolean
            Return Me.IsNull(Me.tableBankDetails.RollNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRollNoNull()
            Me(Me.tableBankDetails.RollNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCISNoNull() As Boolean
            Return Me.IsNull(Me.tableBankDetails.CISNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCISNoNull()
            Me(Me.tableBankDetails.CISNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSwiftAddressNull() As Boolean
            Return Me.IsNull(Me.tableBankDetails.SwiftAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSwiftAddressNull()
            Me(Me.tableBankDetails.SwiftAddressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PrimarySkillsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrimarySkills As PrimarySkillsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrimarySkills = CType(Me.Table,PrimarySkillsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrimarySkill() As String
            Get
                Return CType(Me(Me.tablePrimarySkills.PrimarySkillColumn),String)
            End Get
            Set
                Me(Me.tablePrimarySkills.PrimarySkillColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Contracts2Row
        Inherits Global.System.Data.DataRow
        
        Private tableContracts2 As Contracts2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContracts2 = CType(Me.Table,Contracts2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As String
            Get
                Return CType(Me(Me.tableContracts2.KeyColumn),String)
            End Get
            Set
                Me(Me.tableContracts2.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyId() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.CompanyIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyId' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.CompanyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientId() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.ClientIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientId' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.ClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.DisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayName' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.DisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContracts2.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'Contracts2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContracts2.StartDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
