Namespace NorsaTixDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDe" & _
        "signer, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     System.ComponentModel.ToolboxItem(True), _
     System.ComponentModel.DataObjectAttribute(True), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class CandidatesTableAdapter
        Inherits System.ComponentModel.Component

        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter

        Private _connection As System.Data.SqlServerCe.SqlCeConnection

        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand

        Private _clearBeforeFill As Boolean

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private ReadOnly Property Adapter() As System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As System.Data.SqlServerCe.SqlCeConnection)
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Candidates"
            tableMapping.ColumnMappings.Add("ContactId", "ContactId")
            tableMapping.ColumnMappings.Add("Descriptor", "Descriptor")
            tableMapping.ColumnMappings.Add("DoB", "DoB")
            tableMapping.ColumnMappings.Add("NINumber", "NINumber")
            tableMapping.ColumnMappings.Add("Nationality", "Nationality")
            tableMapping.ColumnMappings.Add("WorkPermitRequired", "WorkPermitRequired")
            tableMapping.ColumnMappings.Add("Availability", "Availability")
            tableMapping.ColumnMappings.Add("DriveLicence", "DriveLicence")
            tableMapping.ColumnMappings.Add("CanRelocate", "CanRelocate")
            tableMapping.ColumnMappings.Add("RefsChecked", "RefsChecked")
            tableMapping.ColumnMappings.Add("Placed", "Placed")
            tableMapping.ColumnMappings.Add("PermanentJob", "PermanentJob")
            tableMapping.ColumnMappings.Add("FullTimeJob", "FullTimeJob")
            tableMapping.ColumnMappings.Add("SubLocation", "SubLocation")
            tableMapping.ColumnMappings.Add("PositionWanted", "PositionWanted")
            tableMapping.ColumnMappings.Add("SectorWanted", "SectorWanted")
            tableMapping.ColumnMappings.Add("SalaryWanted", "SalaryWanted")
            tableMapping.ColumnMappings.Add("JobType", "JobType")
            tableMapping.ColumnMappings.Add("CurrentSalary", "CurrentSalary")
            tableMapping.ColumnMappings.Add("ReasonDeclined", "ReasonDeclined")
            tableMapping.ColumnMappings.Add("StartDate", "StartDate")
            tableMapping.ColumnMappings.Add("StartingSalary", "StartingSalary")
            tableMapping.ColumnMappings.Add("SegmentWanted", "SegmentWanted")
            tableMapping.ColumnMappings.Add("HasCSCS", "HasCSCS")
            tableMapping.ColumnMappings.Add("CSCSNo", "CSCSNo")
            tableMapping.ColumnMappings.Add("HasWorkPermit", "HasWorkPermit")
            tableMapping.ColumnMappings.Add("PayRollNo", "PayRollNo")
            tableMapping.ColumnMappings.Add("RejectedKQ", "RejectedKQ")
            tableMapping.ColumnMappings.Add("RejectedComp", "RejectedComp")
            tableMapping.ColumnMappings.Add("InvitedToAC", "InvitedToAC")
            tableMapping.ColumnMappings.Add("Benefits", "Benefits")
            tableMapping.ColumnMappings.Add("IsContractor", "IsContractor")
            tableMapping.ColumnMappings.Add("LocationWanted", "LocationWanted")
            tableMapping.ColumnMappings.Add("Currency1", "Currency1")
            tableMapping.ColumnMappings.Add("Currency2", "Currency2")
            tableMapping.ColumnMappings.Add("Currency3", "Currency3")
            tableMapping.ColumnMappings.Add("Nationality2", "Nationality2")
            tableMapping.ColumnMappings.Add("NoticePeriod", "NoticePeriod")
            tableMapping.ColumnMappings.Add("Lastupdate", "Lastupdate")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Candidates] WHERE (([ContactId] = @p1))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p1"
            param.IsNullable = True
            param.SourceColumn = "ContactId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Candidates] ([ContactId], [Descriptor], [DoB], [NINumber], [Nationali" & _
                "ty], [WorkPermitRequired], [Availability], [DriveLicence], [CanRelocate], [RefsC" & _
                "hecked], [Placed], [PermanentJob], [FullTimeJob], [SubLocation], [PositionWanted" & _
                "], [SectorWanted], [SalaryWanted], [JobType], [CurrentSalary], [ReasonDeclined], " & _
                "[StartDate], [StartingSalary], [SegmentWanted], [HasCSCS], [CSCSNo], [HasWorkPer" & _
                "mit], [PayRollNo], [RejectedKQ], [RejectedComp], [InvitedToAC], [Benefits], [IsCo" & _
                "ntractor], [LocationWanted], [Currency1], [Currency2], [Currency3], [Nationality" & _
                "2], [NoticePeriod], [Lastupdate]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8" & _
                ", @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @" & _
                "p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p3" & _
                "5, @p36, @p37, @p38, @p39)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p1"
            param.IsNullable = True
            param.SourceColumn = "ContactId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p2"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = True
            param.SourceColumn = "Descriptor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p3"
            param.DbType = System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "DoB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p4"
            param.IsNullable = True
            param.SourceColumn = "NINumber"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p5"
            param.IsNullable = True
            param.SourceColumn = "Nationality"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p6"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "WorkPermitRequired"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p7"
            param.DbType = System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "Availability"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p8"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "DriveLicence"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p9"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "CanRelocate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p10"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "RefsChecked"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p11"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "Placed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p12"
            param.IsNullable = True
            param.SourceColumn = "PermanentJob"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p13"
            param.IsNullable = True
            param.SourceColumn = "FullTimeJob"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p14"
            param.IsNullable = True
            param.SourceColumn = "SubLocation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p15"
            param.IsNullable = True
            param.SourceColumn = "PositionWanted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p16"
            param.IsNullable = True
            param.SourceColumn = "SectorWanted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p17"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = True
            param.SourceColumn = "SalaryWanted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p18"
            param.IsNullable = True
            param.SourceColumn = "JobType"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p19"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = True
            param.SourceColumn = "CurrentSalary"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p20"
            param.IsNullable = True
            param.SourceColumn = "ReasonDeclined"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p21"
            param.DbType = System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "StartDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p22"
            param.IsNullable = True
            param.SourceColumn = "StartingSalary"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p23"
            param.IsNullable = True
            param.SourceColumn = "SegmentWanted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p24"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "HasCSCS"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p25"
            param.IsNullable = True
            param.SourceColumn = "CSCSNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p26"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "HasWorkPermit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p27"
            param.IsNullable = True
            param.SourceColumn = "PayRollNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p28"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "RejectedKQ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p29"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "RejectedComp"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p30"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "InvitedToAC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p31"
            param.IsNullable = True
            param.SourceColumn = "Benefits"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p32"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "IsContractor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p33"
            param.IsNullable = True
            param.SourceColumn = "LocationWanted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p34"
            param.IsNullable = True
            param.SourceColumn = "Currency1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p35"
            param.IsNullable = True
            param.SourceColumn = "Currency2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p36"
            param.IsNullable = True
            param.SourceColumn = "Currency3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p37"
            param.IsNullable = True
            param.SourceColumn = "Nationality2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p38"
            param.IsNullable = True
            param.SourceColumn = "NoticePeriod"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p39"
            param.DbType = System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "Lastupdate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Candidates] SET [ContactId] = @p1, [Descriptor] = @p2, [DoB] = @p3, [NINu" & _
                "mber] = @p4, [Nationality] = @p5, [WorkPermitRequired] = @p6, [Availability] = @" & _
                "p7, [DriveLicence] = @p8, [CanRelocate] = @p9, [RefsChecked] = @p10, [Placed] = " & _
                "@p11, [PermanentJob] = @p12, [FullTimeJob] = @p13, [SubLocation] = @p14, [Positi" & _
                "onWanted] = @p15, [SectorWanted] = @p16, [SalaryWanted] = @p17, [JobType] = @p18" & _
                ", [CurrentSalary] = @p19, [ReasonDeclined] = @p20, [StartDate] = @p21, [StartingS" & _
                "alary] = @p22, [SegmentWanted] = @p23, [HasCSCS] = @p24, [CSCSNo] = @p25, [HasWo" & _
                "rkPermit] = @p26, [PayRollNo] = @p27, [RejectedKQ] = @p28, [RejectedComp] = @p29," & _
                " [InvitedToAC] = @p30, [Benefits] = @p31, [IsContractor] = @p32, [LocationWanted]" & _
                " = @p33, [Currency1] = @p34, [Currency2] = @p35, [Currency3] = @p36, [Nationalit" & _
                "y2] = @p37, [NoticePeriod] = @p38, [Lastupdate] = @p39 WHERE (([ContactId] = @p40" & _
                "))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p1"
            param.IsNullable = True
            param.SourceColumn = "ContactId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p2"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = True
            param.SourceColumn = "Descriptor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p3"
            param.DbType = System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "DoB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p4"
            param.IsNullable = True
            param.SourceColumn = "NINumber"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p5"
            param.IsNullable = True
            param.SourceColumn = "Nationality"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p6"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "WorkPermitRequired"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p7"
            param.DbType = System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "Availability"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p8"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "DriveLicence"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p9"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "CanRelocate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p10"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "RefsChecked"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p11"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "Placed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p12"
            param.IsNullable = True
            param.SourceColumn = "PermanentJob"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p13"
            param.IsNullable = True
            param.SourceColumn = "FullTimeJob"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p14"
            param.IsNullable = True
            param.SourceColumn = "SubLocation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p15"
            param.IsNullable = True
            param.SourceColumn = "PositionWanted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p16"
            param.IsNullable = True
            param.SourceColumn = "SectorWanted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p17"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = True
            param.SourceColumn = "SalaryWanted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p18"
            param.IsNullable = True
            param.SourceColumn = "JobType"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p19"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = True
            param.SourceColumn = "CurrentSalary"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p20"
            param.IsNullable = True
            param.SourceColumn = "ReasonDeclined"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p21"
            param.DbType = System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "StartDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p22"
            param.IsNullable = True
            param.SourceColumn = "StartingSalary"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p23"
            param.IsNullable = True
            param.SourceColumn = "SegmentWanted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p24"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "HasCSCS"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p25"
            param.IsNullable = True
            param.SourceColumn = "CSCSNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p26"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "HasWorkPermit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p27"
            param.IsNullable = True
            param.SourceColumn = "PayRollNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p28"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "RejectedKQ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p29"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "RejectedComp"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p30"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "InvitedToAC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p31"
            param.IsNullable = True
            param.SourceColumn = "Benefits"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p32"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = True
            param.SourceColumn = "IsContractor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p33"
            param.IsNullable = True
            param.SourceColumn = "LocationWanted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p34"
            param.IsNullable = True
            param.SourceColumn = "Currency1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p35"
            param.IsNullable = True
            param.SourceColumn = "Currency2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p36"
            param.IsNullable = True
            param.SourceColumn = "Currency3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p37"
            param.IsNullable = True
            param.SourceColumn = "Nationality2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p38"
            param.IsNullable = True
            param.SourceColumn = "NoticePeriod"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p39"
            param.DbType = System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "Lastupdate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@p40"
            param.IsNullable = True
            param.SourceColumn = "ContactId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.SylaVia.My.MySettings.Default.NorsaTixConnectionString3
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [ContactId], [Descriptor], [DoB], [NINumber], [Nationality], [WorkPermitRe" & _
                "quired], [Availability], [DriveLicence], [CanRelocate], [RefsChecked], [Placed], " & _
                "[PermanentJob], [FullTimeJob], [SubLocation], [PositionWanted], [SectorWanted], " & _
                "[SalaryWanted], [JobType], [CurrentSalary], [ReasonDeclined], [StartDate], [Star" & _
                "tingSalary], [SegmentWanted], [HasCSCS], [CSCSNo], [HasWorkPermit], [PayRollNo]," & _
                " [RejectedKQ], [RejectedComp], [InvitedToAC], [Benefits], [IsContractor], [Locati" & _
                "onWanted], [Currency1], [Currency2], [Currency3], [Nationality2], [NoticePeriod]," & _
                " [Lastupdate] FROM [Candidates]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As NorsaTixDataSet.CandidatesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As NorsaTixDataSet.CandidatesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorsaTixDataSet.CandidatesDataTable = New NorsaTixDataSet.CandidatesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As NorsaTixDataSet.CandidatesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As NorsaTixDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Candidates")
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal p1 As String) As Integer
            If (p1 Is Nothing) Then
                Throw New System.ArgumentNullException("p1")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1, String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal p1 As String, ByVal p2 As System.Nullable(Of Integer), ByVal p3 As System.Nullable(Of Date), ByVal p4 As String, ByVal p5 As String, ByVal p6 As System.Nullable(Of Boolean), ByVal p7 As System.Nullable(Of Date), ByVal p8 As System.Nullable(Of Boolean), ByVal p9 As System.Nullable(Of Boolean), ByVal p10 As System.Nullable(Of Boolean), ByVal p11 As System.Nullable(Of Boolean), ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As System.Nullable(Of Integer), ByVal p18 As String, ByVal p19 As System.Nullable(Of Integer), ByVal p20 As String, ByVal p21 As System.Nullable(Of Date), ByVal p22 As String, ByVal p23 As String, ByVal p24 As System.Nullable(Of Boolean), ByVal p25 As String, ByVal p26 As System.Nullable(Of Boolean), ByVal p27 As String, ByVal p28 As System.Nullable(Of Boolean), ByVal p29 As System.Nullable(Of Boolean), ByVal p30 As System.Nullable(Of Boolean), ByVal p31 As String, ByVal p32 As System.Nullable(Of Boolean), ByVal p33 As String, ByVal p34 As String, ByVal p35 As String, ByVal p36 As String, ByVal p37 As String, ByVal p38 As String, ByVal p39 As System.Nullable(Of Date)) As Integer
            If (p1 Is Nothing) Then
                Throw New System.ArgumentNullException("p1")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1, String)
            End If
            If (p2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (p3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4, String)
            End If
            If (p5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5, String)
            End If
            If (p6.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (p7.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (p8.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (p9.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(p9.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (p10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(p10.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (p11.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(p11.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (p12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12, String)
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(p13, String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(p14, String)
            End If
            If (p15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(p15, String)
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(p16, String)
            End If
            If (p17.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(p17.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (p18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(p18, String)
            End If
            If (p19.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(p19.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (p20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(p20, String)
            End If
            If (p21.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(p21.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (p22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(p22, String)
            End If
            If (p23 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(p23, String)
            End If
            If (p24.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(p24.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (p25 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(p25, String)
            End If
            If (p26.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(p26.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (p27 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(p27, String)
            End If
            If (p28.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(p28.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (p29.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(p29.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (p30.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(p30.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (p31 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(p31, String)
            End If
            If (p32.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(p32.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (p33 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(p33, String)
            End If
            If (p34 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(p34, String)
            End If
            If (p35 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(p35, String)
            End If
            If (p36 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(p36, String)
            End If
            If (p37 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(p37, String)
            End If
            If (p38 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(p38, String)
            End If
            If (p39.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(p39.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal p1 As String, ByVal p2 As System.Nullable(Of Integer), ByVal p3 As System.Nullable(Of Date), ByVal p4 As String, ByVal p5 As String, ByVal p6 As System.Nullable(Of Boolean), ByVal p7 As System.Nullable(Of Date), ByVal p8 As System.Nullable(Of Boolean), ByVal p9 As System.Nullable(Of Boolean), ByVal p10 As System.Nullable(Of Boolean), ByVal p11 As System.Nullable(Of Boolean), ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As System.Nullable(Of Integer), ByVal p18 As String, ByVal p19 As System.Nullable(Of Integer), ByVal p20 As String, ByVal p21 As System.Nullable(Of Date), ByVal p22 As String, ByVal p23 As String, ByVal p24 As System.Nullable(Of Boolean), ByVal p25 As String, ByVal p26 As System.Nullable(Of Boolean), ByVal p27 As String, ByVal p28 As System.Nullable(Of Boolean), ByVal p29 As System.Nullable(Of Boolean), ByVal p30 As System.Nullable(Of Boolean), ByVal p31 As String, ByVal p32 As System.Nullable(Of Boolean), ByVal p33 As String, ByVal p34 As String, ByVal p35 As String, ByVal p36 As String, ByVal p37 As String, ByVal p38 As String, ByVal p39 As System.Nullable(Of Date), ByVal p40 As String) As Integer
            If (p1 Is Nothing) Then
                Throw New System.ArgumentNullException("p1")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1, String)
            End If
            If (p2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (p3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4, String)
            End If
            If (p5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5, String)
            End If
            If (p6.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (p7.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (p8.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (p9.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (p10.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(p10.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (p11.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p11.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (p12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12, String)
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13, String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p14, String)
            End If
            If (p15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15, String)
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(p16, String)
            End If
            If (p17.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (p18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(p18, String)
            End If
            If (p19.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (p20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(p20, String)
            End If
            If (p21.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(p21.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (p22 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(p22, String)
            End If
            If (p23 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(p23, String)
            End If
            If (p24.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(p24.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (p25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(p25, String)
            End If
            If (p26.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(p26.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (p27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(p27, String)
            End If
            If (p28.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(p28.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (p29.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(p29.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (p30.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(p30.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (p31 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(p31, String)
            End If
            If (p32.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(p32.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (p33 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(p33, String)
            End If
            If (p34 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(p34, String)
            End If
            If (p35 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(p35, String)
            End If
            If (p36 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(p36, String)
            End If
            If (p37 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(p37, String)
            End If
            If (p38 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(p38, String)
            End If
            If (p39.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(p39.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = System.DBNull.Value
            End If
            If (p40 Is Nothing) Then
                Throw New System.ArgumentNullException("p40")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(p40, String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal p2 As System.Nullable(Of Integer), ByVal p3 As System.Nullable(Of Date), ByVal p4 As String, ByVal p5 As String, ByVal p6 As System.Nullable(Of Boolean), ByVal p7 As System.Nullable(Of Date), ByVal p8 As System.Nullable(Of Boolean), ByVal p9 As System.Nullable(Of Boolean), ByVal p10 As System.Nullable(Of Boolean), ByVal p11 As System.Nullable(Of Boolean), ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As System.Nullable(Of Integer), ByVal p18 As String, ByVal p19 As System.Nullable(Of Integer), ByVal p20 As String, ByVal p21 As System.Nullable(Of Date), ByVal p22 As String, ByVal p23 As String, ByVal p24 As System.Nullable(Of Boolean), ByVal p25 As String, ByVal p26 As System.Nullable(Of Boolean), ByVal p27 As String, ByVal p28 As System.Nullable(Of Boolean), ByVal p29 As System.Nullable(Of Boolean), ByVal p30 As System.Nullable(Of Boolean), ByVal p31 As String, ByVal p32 As System.Nullable(Of Boolean), ByVal p33 As String, ByVal p34 As String, ByVal p35 As String, ByVal p36 As String, ByVal p37 As String, ByVal p38 As String, ByVal p39 As System.Nullable(Of Date), ByVal p40 As String) As Integer
            Return Me.Update(p40, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29, p30, p31, p32, p33, p34, p35, p36, p37, p38, p39, p40)
        End Function
    End Class

End Namespace
