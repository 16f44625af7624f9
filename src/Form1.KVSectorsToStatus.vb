' Copies lookup data from the source DataSet ds into the typed NorsaTixDataSet and writes it
' through table adapters that share the dbConnect connection. Each import routine first advances
' ProgressBar1 by one step. It then builds typed rows, taking keys from GetStringKey or from the
' source, saves them, and usually adds a row count to ListBox1. KVSectors must run before Skills
' because it sets generalSector, the sector key that segments and skills point at. Settings and
' SMSTexts turn user names into ids through usersList. Errors are shown in a message box and
' processing goes on.
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Adds four fixed sectors, then turns each remaining source sector name into a segment under
    ''' the first fixed sector.
    ''' </summary>
    Private Sub KVSectors()
        ProgressBar1.PerformStep()
        ' When the source has no sectors and no skills, this returns before the four default
        ' sectors are added.
        ' Defaults appear only when there is data to migrate.
        If ds.Tables("Sectors").Rows.Count = 0 AndAlso ds.Tables("KeySkills").Rows.Count = 0 AndAlso _
        ds.Tables("PrimarySkills").Rows.Count = 0 Then
            Return
        End If
        SectorsTableAdapter1.Connection = dbConnect
        Dim dsRow As DataRow
        Dim sector As NorsaTixDataSet.SectorsRow
        Dim segment As NorsaTixDataSet.SegmentsRow
        Try
            sector = NorsaTixDataSet.Sectors.NewRow
            ' The first key is kept in generalSector, so "Software Houses" becomes the parent of
            ' every segment and skill created in this file.
            sector(0) = GetStringKey()
            generalSector = CStr(sector(0))
            sector.Sector = "Software Houses"
            NorsaTixDataSet.Sectors.AddSectorsRow(sector)

            sector = NorsaTixDataSet.Sectors.NewRow
            sector(0) = GetStringKey()
            sector.Sector = "University"
            NorsaTixDataSet.Sectors.AddSectorsRow(sector)

            sector = NorsaTixDataSet.Sectors.NewRow
            sector(0) = GetStringKey()
            sector.Sector = "Telecoms"
            NorsaTixDataSet.Sectors.AddSectorsRow(sector)

            sector = NorsaTixDataSet.Sectors.NewRow
            sector(0) = GetStringKey()
            sector.Sector = "Software Sales"
            NorsaTixDataSet.Sectors.AddSectorsRow(sector)

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        ' Saving one row at a time means a failing insert only shows a message and the other rows
        ' are still written; the loop covers every row in the Sectors table, not only the four
        ' just added.
        For Each sector In NorsaTixDataSet.Sectors.Rows
            Try
                SectorsTableAdapter1.Update(sector)
            Catch ex As Exception
                MessageBox.Show("Sectors " + sector(0) + "  " + ex.ToString)
            End Try
        Next
        ' The count is of rows in the DataSet, so it includes rows whose save failed.
        ListBox1.Items.Add(NorsaTixDataSet.Sectors.Rows.Count.ToString & " Sectors")

        SegmentsTableAdapter1.Connection = dbConnect
        ' With skills but no source sectors, the defaults are saved but no segments are created.
        If ds.Tables("Sectors").Rows.Count = 0 Then
            Return
        End If
        For Each dsRow In ds.Tables("Sectors").Rows
            ' The match is case-insensitive, so "TELECOMS" is skipped because it matches a
            ' default, while "Software Houses" still becomes a segment.
            If dsRow(0).tolower <> "university" And _
            dsRow(0).tolower <> "telecoms" And _
            dsRow(0).tolower <> "software sales" Then
                segment = NorsaTixDataSet.Segments.NewRow
                segment(0) = GetStringKey()
                ' The name is stripped and then cut to 50 characters to fit the column.
                segment.Segment = StringLimit(StripIT(dsRow(0).ToString), 50)
                segment.SectorId = generalSector
                NorsaTixDataSet.Segments.AddSegmentsRow(segment)
            End If
        Next

        For Each segment In NorsaTixDataSet.Segments.Rows
            Try
                SegmentsTableAdapter1.Update(segment)
            Catch ex As Exception
                MessageBox.Show("Segments " + segment(0) + "  " + ex.ToString)
            End Try
        Next

        ListBox1.Items.Add(NorsaTixDataSet.Segments.Rows.Count.ToString & " Segments")
    End Sub

    ''' <summary>
    ''' Writes licence data from ClientAccess either into an existing type 0 service or, if none
    ''' exists, as new "Recruit Studio" services.
    ''' </summary>
    Private Sub Services()
        Dim dsRow As DataRow
        Dim service As NorsaTixDataSet.ServicesRow
        Dim i As Integer

        ProgressBar1.PerformStep()

        If ds.Tables("ClientAccess").Rows.Count = 0 Then
            Return
        End If
        ServicesTableAdapter1.Connection = dbConnect

        dsRow = ds.Tables("ClientAccess").Rows(0)
        ' Only the first ClientAccess row is used here; when SetAccess finds and overwrites an
        ' existing service, no new rows are added.
        If SetAccess(CDate(dsRow("ExpiryDate")), CStr(dsRow("Site")), CStr(dsRow("Code")), CInt(dsRow("PCLimit"))) Then
            Return
        End If

        i = 0
        ' One service row is created for each ClientAccess row, each with a fresh key; a bad date
        ' or number only skips that row.
        For Each dsRow In ds.Tables("ClientAccess").Rows


            Try
                service = NorsaTixDataSet.Services.NewRow
                service(0) = GetStringKey()
                service.ServiceName = "Recruit Studio"
                service.ServiceType = 0
                service.ServiceProvider = "LorleVia"
                service.ConnectionString = ""
                service.LogonName = ""
                service.Password = ""
                service.AuthorisationCode = dsRow("Code").ToString
                service.SiteCode = dsRow("Site").ToString
                service.ExpiryDate = CDate(dsRow("ExpiryDate"))
                service.UsersLicenced = CInt(dsRow("PCLimit"))
                service.Status = "Active"
                service.Description = ""
                service.Version = ""
                NorsaTixDataSet.Services.AddServicesRow(service)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        Next
        Try
            ServicesTableAdapter1.ClearBeforeFill = False
            ' The whole table is sent in one call, so a failure is reported once for the table
            ' rather than per row.
            ServicesTableAdapter1.Update(NorsaTixDataSet.Services)
        Catch ex As Exception
            MessageBox.Show("Services table error " & ex.ToString)
        End Try
        ListBox1.Items.Add(NorsaTixDataSet.Services.Rows.Count.ToString & " Services")
    End Sub

    ''' <summary>
    ''' Opens its own connection from connect, loads every ServiceType 0 service, overwrites the
    ''' licence fields of the first one and writes it back. Returns False, with nothing changed,
    ''' when no such service exists.
    ''' </summary>
    Private Function SetAccess(ByVal expiry As Date, ByVal sitecode As String, _
    ByVal authcode As String, ByVal users As Integer) As Boolean
        Dim dTable As New DataTable
        Dim sqlDa As SqlCeDataAdapter
        Using sqlConnect As New SqlCeConnection(connect)
            Dim sqlCommand As SqlCeCommand
            Dim sqlCeCommandbuilder As SqlCeCommandBuilder

            sqlCommand = sqlConnect.CreateCommand()

            sqlCeCommandbuilder = New SqlCeCommandBuilder
            ' With OverwriteChanges the generated UPDATE matches on the primary key only, so
            ' changes made elsewhere to other columns do not block the write.
            sqlCeCommandbuilder.ConflictOption = ConflictOption.OverwriteChanges
            sqlCommand.CommandText = "Select * FROM Services WHERE ServiceType = 0"
            sqlDa = New SqlCeDataAdapter(sqlCommand)
            sqlCeCommandbuilder.DataAdapter = sqlDa

            sqlDa.Fill(dTable)
            ' Returning inside Using still closes and disposes the connection.
            If dTable.Rows.Count = 0 Then
                Return False
            End If
            dTable.Rows(0)("ExpiryDate") = expiry
            dTable.Rows(0)("SiteCode") = sitecode
            dTable.Rows(0)("UsersLicenced") = users
            dTable.Rows(0)("AuthorisationCode") = authcode
            dTable.Rows(0).EndEdit()
            ' A failed row update is recorded on the row instead of throwing, so the method still
            ' returns True.
            sqlDa.ContinueUpdateOnError = True
            sqlDa.Update(dTable)
            sqlDa.Dispose()
            sqlCeCommandbuilder.Dispose()
            dTable.Dispose()
            Return True
        End Using

    End Function

    ''' <summary>
    ''' Copies source settings with their own keys, adds a "Common" row for each user, makes sure Id
    ''' 1 and Id 25 rows exist, then saves every row one at a time.
    ''' </summary>
    Private Sub Settings()
        Dim dsRow As DataRow
        Dim setting As NorsaTixDataSet.SettingsRow
        Dim user As NorsaTixDataSet.UsersRow
        Dim DVOne As DataView
        Dim i As Integer

        ProgressBar1.PerformStep()

        If ds.Tables("Settings").Rows.Count = 0 Then
            Return
        End If
        SettingsTableAdapter1.Connection = dbConnect

        i = 0
        For Each dsRow In ds.Tables("Settings").Rows
            Try
                setting = NorsaTixDataSet.Settings.NewRow
                ' ClearNulls runs before the explicit assignments below, so those assignments
                ' override whatever it set for the same fields.
                ClearNulls(setting, dsRow)
                setting(0) = dsRow(0)
                setting.Id = CInt(dsRow("Id"))
                setting.UserName = StringLimit(dsRow("User").ToString, 30)
                setting.StrValue1 = StringLimit(dsRow("StrValue1").ToString, 100)
                setting.StrValue2 = StringLimit(dsRow("StrValue2").ToString, 100)
                ' Optional values are copied only when the source holds one; otherwise these
                ' fields are not set here.
                If Not dsRow.IsNull("BoolValue1") Then
                    setting.BoolValue1 = dsRow("BoolValue1")
                End If
                If Not dsRow.IsNull("IntValue1") Then
                    setting.IntValue1 = dsRow("IntValue1")
                End If
                If Not dsRow.IsNull("Date") Then
                    setting.SettingDate = dsRow("Date")
                End If
                ' The lookup uses the name after it is cut to 30 characters; any exception skips
                ' this setting through the Catch.
                setting.UserId = usersList(setting.UserName)
                NorsaTixDataSet.Settings.AddSettingsRow(setting)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        Next

        ' NorsaTixDataSet.Users must already be filled before this runs. Each user gets one Id
        ' 28 "Common" row with a fresh key.
        For Each user In NorsaTixDataSet.Users.Rows  ' add common settings for each user
            setting = NorsaTixDataSet.Settings.NewRow
            setting(0) = GetStringKey()
            setting.Id = 28
            setting.StrValue1 = "Common"
            setting.SettingDate = CDate(Date.Today)
            setting.UserName = user.UserName
            setting.UserId = usersList(setting.UserName)
            NorsaTixDataSet.Settings.AddSettingsRow(setting)
        Next

        ' The view covers the whole Settings table, including rows just copied and the Common
        ' rows, so a source row with Id 1 prevents the Admin default.
        DVOne = New DataView(NorsaTixDataSet.Settings)
        DVOne.RowFilter = "Id = 1"
        If DVOne.Count = 0 Then
            setting = NorsaTixDataSet.Settings.NewRow
            setting(0) = GetStringKey()
            setting.Id = 1
            setting.StrValue1 = ""
            setting.IntValue1 = 0
            setting.SettingDate = CDate(Date.Today)
            setting.UserName = "Admin"
            NorsaTixDataSet.Settings.AddSettingsRow(setting)
        End If
        ' Reusing the view with a new filter checks Id 25 the same way.
        DVOne.RowFilter = "Id = 25"
        If DVOne.Count = 0 Then
            setting = NorsaTixDataSet.Settings.NewRow
            setting(0) = GetStringKey()
            setting.Id = 25
            setting.StrValue1 = ""
            setting.IntValue1 = 0
            setting.SettingDate = CDate(Date.Today)
            setting.UserName = "Admin"
            NorsaTixDataSet.Settings.AddSettingsRow(setting)
        End If

        ' Saved one row at a time so one failed insert does not stop the others.
        For Each setting In NorsaTixDataSet.Settings.Rows
            Try
                SettingsTableAdapter1.Update(setting)
            Catch ex As Exception
                MessageBox.Show("Settings " + setting(0) + "  " + ex.ToString)
            End Try
        Next
        ListBox1.Items.Add(NorsaTixDataSet.Settings.Rows.Count.ToString & " Settings")
    End Sub


    ''' <summary>
    ''' Adds KeySkills as SkillType 0 and PrimarySkills as SkillType 1, all under generalSector. Any
    ''' skill row means KVSectors passed its early return and set generalSector. Rows are only added
    ''' to the DataSet; this method does not call the adapter.
    ''' </summary>
    Private Sub Skills()
        Dim dsRowSkills As DataRow
        Dim skill As NorsaTixDataSet.SkillsRow
        Dim i As Integer


        ProgressBar1.PerformStep()

        SkillsTableAdapter1.Connection = dbConnect

        i = 0
        For Each dsRowSkills In ds.Tables("KeySkills").Rows
            skill = NorsaTixDataSet.Skills.NewRow
            skill(0) = GetStringKey()
            ' Only the first column of each source row is used, cut to 50 characters.
            skill.Skill = StringLimit(dsRowSkills(0).ToString, 50)
            skill.SkillType = 0
            skill.SectorId = generalSector
            skill.EndEdit()
            NorsaTixDataSet.Skills.AddSkillsRow(skill)
        Next

        For Each dsRowSkills In ds.Tables("PrimarySkills").Rows
            skill = NorsaTixDataSet.Skills.NewRow
            skill(0) = GetStringKey()
            skill.Skill = StringLimit(dsRowSkills(0).ToString, 50)
            skill.SkillType = 1
            skill.SectorId = generalSector
            skill.EndEdit()
            NorsaTixDataSet.Skills.AddSkillsRow(skill)
        Next
    End Sub

    ''' <summary>
    ''' Copies SMS texts, keeping their source keys, and sends the whole table in one update.
    ''' </summary>
    Private Sub SMSTexts()
        Dim dsRowSMS As DataRow
        Dim SMSText As NorsaTixDataSet.SMSTextsRow
        Dim i As Integer

        ProgressBar1.PerformStep()
        SmsTextsTableAdapter1.Connection = dbConnect
        If ds.Tables("SMSTexts").Rows.Count = 0 Then
            Return
        End If

        i = 0
        For Each dsRowSMS In ds.Tables("SMSTexts").Rows
            Try
                SMSText = NorsaTixDataSet.SMSTexts.NewRow
                ' The source key is kept, so duplicate keys in the source would fail on insert.
                SMSText(0) = dsRowSMS(0)
                SMSText.KeyWord = StringLimit(dsRowSMS("KeyWord").ToString, 50)
                SMSText.UserName = StringLimit(dsRowSMS("User").ToString, 30)
                ' The text is cut to 170 characters.
                SMSText.Text = StringLimit(dsRowSMS("Text").ToString, 170)
                ' The user id is looked up by the 30-character name; a failure skips only this
                ' text.
                SMSText.UserId = usersList(SMSText.UserName)
                NorsaTixDataSet.SMSTexts.AddSMSTextsRow(SMSText)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        Next
        Try
            SmsTextsTableAdapter1.Update(NorsaTixDataSet.SMSTexts)
        Catch ex As Exception
            MessageBox.Show("SMSTexts table error " & ex.ToString)
        End Try
        ListBox1.Items.Add(NorsaTixDataSet.SMSTexts.Rows.Count.ToString & " SMSTexts")
    End Sub

    ''' <summary>
    ''' Adds client, candidate and vacancy status values as StatusType 1, 2 and 4, each with a fresh
    ''' key, then saves them row by row.
    ''' </summary>
    Private Sub Status()
        Dim dsStatusRow As DataRow
        Dim stat As NorsaTixDataSet.StatusRow
        Dim statCan As NorsaTixDataSet.StatusRow
        Dim statVac As NorsaTixDataSet.StatusRow
        Dim i As Integer

        ProgressBar1.PerformStep()
        StatusTableAdapter1.Connection = dbConnect
        If Not ds.Tables("ClientStatus").Rows.Count = 0 Then
            i = 0
            For Each dsStatusRow In ds.Tables("ClientStatus").Rows
                Try
                    stat = NorsaTixDataSet.Status.NewRow
                    stat(0) = GetStringKey()
                    stat.StatusType = 1
                    ' CStr throws on a DBNull value, so an empty source cell is reported and that
                    ' status is skipped.
                    stat.StatusValue = StringLimit(CStr(dsStatusRow(0)), 30)
                    stat.EndEdit()
                    NorsaTixDataSet.Status.AddStatusRow(stat)
                Catch ex As Exception
                    MessageBox.Show(ex.ToString)
                End Try
            Next
        End If

        If Not ds.Tables("CandidateStatus").Rows.Count = 0 Then
            i = 0
            For Each dsStatusRow In ds.Tables("CandidateStatus").Rows
                Try
                    statCan = NorsaTixDataSet.Status.NewRow
                    statCan(0) = GetStringKey()
                    statCan.StatusType = 2
                    statCan.StatusValue = StringLimit(CStr(dsStatusRow(0)), 30)
                    statCan.EndEdit()
                    NorsaTixDataSet.Status.AddStatusRow(statCan)
                Catch ex As Exception
                    MessageBox.Show(ex.ToString)
                End Try
            Next
        End If

        If Not ds.Tables("VacancyStatus").Rows.Count = 0 Then
            i = 0
            For Each dsStatusRow In ds.Tables("VacancyStatus").Rows
                Try
                    statVac = NorsaTixDataSet.Status.NewRow
                    statVac(0) = GetStringKey()
                    statVac.StatusType = 4
                    statVac.StatusValue = StringLimit(CStr(dsStatusRow(0)), 30)
                    statVac.EndEdit()
                    NorsaTixDataSet.Status.AddStatusRow(statVac)
                Catch ex As Exception
                    MessageBox.Show(ex.ToString)
                End Try
            Next
        End If

        ' Each row is updated on its own; a failure is reported with that row's key.
        For Each stat In NorsaTixDataSet.Status.Rows
            Try
                StatusTableAdapter1.Update(stat)
            Catch ex As Exception
                MessageBox.Show("Status " + stat(0) + "  " + ex.ToString)
            End Try
        Next
        ' The count includes every Status row in the DataSet, even ones whose save failed.
        ListBox1.Items.Add(NorsaTixDataSet.Status.Rows.Count.ToString & " Status Details")
    End Sub

End Class
