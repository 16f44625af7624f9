Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts the keys made in this run, so GetStringKey never gives the same key twice.
    ''' </summary>
    Private keyCount As Integer

#Region "Users"
    ''' <summary>
    ''' Copies each old Users row into NorsaTixDataSet.Users in a first loop, then saves the rows
    ''' one by one in a second. A failure in either loop is shown in a message box and only that row
    ''' is skipped, so one bad user stops neither the conversion of the others nor their saving.
    ''' </summary>
    Private Sub Users()
        Dim dsRow As DataRow
        Dim user As NorsaTixDataSet.UsersRow

        ProgressBar1.PerformStep()
        UsersTableAdapter1.Connection = dbConnect

        For Each dsRow In ds.Tables("Users").Rows
            Try
                user = NorsaTixDataSet.Users.NewRow
                ClearNulls(user, dsRow)
                ' Users get new keys; usersList maps each 30-character user name to its key for
                ' the tables converted after this one.
                user(0) = GetStringKey()
                user.UserName = StringLimit(dsRow("UserName").ToString, 30)
                user.Password = StringLimit(dsRow("Password").ToString, 30)
                user.ShortUser = StringLimit(dsRow("ShortUser").ToString, 25)
                user.BackColour = dsRow("BackColour")
                user.ForeColour = dsRow("ForeColour")
                user.Email = StringLimit(dsRow("Email").ToString, 150)
                user.UIStyle = StringLimit(dsRow("UIStyle").ToString, 50)
                user.SiteName = StringLimit(dsRow("SiteName").ToString, 50)
                user.AllowDelete = dsRow("CanDelete")
                user.AllowExport = dsRow("CanExport")
                ' Both stamps take the moment of conversion, overwriting anything set on them
                ' above.
                user.Entered = Date.Now
                user.Lastupdate = Date.Now
                user.EndEdit()
                ' The name is recorded before the row joins the table, so if this Add throws, the
                ' catch also keeps the user out of Users.
                usersList.Add(user.UserName, user.UserId)
                NorsaTixDataSet.Users.AddUsersRow(user)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        Next

        ' Each row is saved with its own Update call inside its own Try, so one rejected row still
        ' lets the rest be written. Each row added above is new to the dataset, so Update inserts
        ' it.
        For Each user In NorsaTixDataSet.Users.Rows
            Try
                UsersTableAdapter1.Update(user)
            Catch ex As Exception
                MessageBox.Show("Users " + user(0) + "  " + ex.ToString)
            End Try
        Next
        ' The count is of rows in the dataset table, so it includes rows whose Update failed
        ' above.
        ListBox1.Items.Add(NorsaTixDataSet.Users.Rows.Count.ToString & " Users")
    End Sub
#End Region

#Region "Types"
    Private Sub Types()
        Dim dsTypeRow As DataRow
        Dim type As NorsaTixDataSet.TypesRow
        ' The old type lists become one table; TypeIdentifier (1 to 4, in this order) tells them
        ' apart, as StatusType does for Status.
        Dim typeLists() As String = {"ContactType", "VacancyType", "SourceType", "JobType"}

        ProgressBar1.PerformStep()
        TypesTableAdapter1.Connection = dbConnect

        ' i starts at 0, so TypeIdentifier is i + 1: a row of SourceType, the third list, gets 3.
        For i As Integer = 0 To typeLists.Length - 1
            For Each dsTypeRow In ds.Tables(typeLists(i)).Rows
                Try
                    type = NorsaTixDataSet.Types.NewRow
                    type(0) = GetStringKey()
                    type.TypeIdentifier = i + 1
                    ' Only the first column is read and cut to 25 characters. A null there makes
                    ' CStr throw, and the catch skips that row.
                    type.TypeValue = StringLimit(CStr(dsTypeRow(0)), 25)
                    type.EndEdit()
                    NorsaTixDataSet.Types.AddTypesRow(type)
                Catch ex As Exception
                    MessageBox.Show(ex.ToString)
                End Try
            Next
        Next

        For Each type In NorsaTixDataSet.Types.Rows
            Try
                TypesTableAdapter1.Update(type)
            Catch ex As Exception
                MessageBox.Show("Types " + type(0) + "  " + ex.ToString)
            End Try
        Next
        ListBox1.Items.Add(NorsaTixDataSet.Types.Rows.Count.ToString & " Types")
    End Sub
#End Region

#Region "Vacancies"
    Private Sub Vacancies()
        Dim vRow As DataRow
        Dim newRow As NorsaTixDataSet.VacanciesRow

        ProgressBar1.PerformStep()
        VacanciesTableAdapter1.Connection = dbConnect

        For Each vRow In ds.Tables("Vacancies").Rows
            Try
                newRow = NorsaTixDataSet.Vacancies.NewRow
                ClearNulls(newRow, vRow)
                ' The job number is kept: CandidatesList2 and Interviews refer to it.
                newRow(0) = vRow(0)
                newRow.ContactId = StringLimit(vRow("ContactId").ToString, 30)
                newRow.Status = vRow("Status")
                newRow.UserName = StringLimit(vRow("UserName").ToString, 30)
                ' The name was cut to 30 characters on the line above, the same cut Users made
                ' before filling usersList, so an old name longer than 30 still finds its key.
                ' usersList must already hold the name, as Users leaves it.
                newRow.UserId = usersList(newRow.UserName)
                newRow.DisplayName = StringLimit(vRow("DisplayName").ToString, 100)
                newRow.JobStatus = StringLimit(vRow("JobStatus").ToString, 25)
                newRow.JobTitle = StringLimit(vRow("JobTitle").ToString, 250)
                newRow.PermTemp = vRow("PermTemp")
                newRow.FullPart = vRow("FullPart")
                newRow.VacanciesCount = StringLimit(vRow("VacanciesCount").ToString, 10)
                newRow.Sector = StringLimit(vRow("Sector").ToString, 50)
                newRow.Company = StringLimit(vRow("Company").ToString, 100)
                newRow.Location = StringLimit(vRow("Location").ToString, 50)
                ' IsNumeric is false for a null or for text such as "30k", so Salary is then left
                ' unset here. CInt rounds halves to even, so "30000.5" becomes 30000. A value
                ' beyond Integer's range throws and skips the whole vacancy.
                If IsNumeric(vRow("Salary")) Then newRow.Salary = CInt(vRow("Salary"))
                If IsNumeric(vRow("Salary1")) Then newRow.Salary1 = CInt(vRow("Salary1"))
                newRow.Benefits = StringLimit(vRow("Benefits").ToString, 200)
                If Not vRow.IsNull("StartDate") Then newRow.StartDate = vRow("StartDate")
                If Not vRow.IsNull("EndDate") Then newRow.EndDate = vRow("EndDate")
                If Not vRow.IsNull("RegDate") Then newRow.RegDate = vRow("RegDate")
                ' This is set first as the fallback, so a vacancy with no old LastUpdate still
                ' gets the time of conversion.
                newRow.LastUpdate = DateTime.Now
                If Not vRow.IsNull("LastUpdate") Then newRow.LastUpdate = vRow("LastUpdate")
                newRow.VacancyType = StringLimit(vRow("VacancyType").ToString, 25)
                newRow.VacancyDetails = StringLimit(vRow("VacancyDetails").ToString, 4000)
                newRow.PermanentJob = StringLimit(vRow("PermanentJob").ToString, 25)
                newRow.FullTimeJob = StringLimit(vRow("FullTimeJob").ToString, 25)
                newRow.Fee = StringLimit(vRow("Fee").ToString, 25)
                newRow.JCRef = StringLimit(vRow("JCRef").ToString, 25)
                newRow.JCManager = StringLimit(vRow("JCManager").ToString, 25)
                newRow.JCTel = StringLimit(vRow("JCTel").ToString, 25)
                If IsNumeric(vRow("VacancyId")) Then newRow.VacancyId = CInt(vRow("VacancyId"))
                newRow.ReportTo = StringLimit(vRow("ReportTo").ToString, 25)
                newRow.Site = StringLimit(vRow("Site").ToString, 25)
                newRow.HoursofWork = StringLimit(vRow("HoursofWork").ToString, 25)
                newRow.Department = StringLimit(vRow("Department").ToString, 25)
                newRow.MoreOnFile = vRow("MoreOnFile")
                If Not vRow.IsNull("TargetCVs") Then newRow.TargetCVs = vRow("TargetCVs")
                newRow.Segment = ""
                ' As for companies and contacts, the skills become SkillInstances rows and
                ' HasSkills is read before KeySkills is emptied.
                newRow.KeySkills = StringLimit(vRow("KeySkills").ToString, 500)
                CreateSkillInstances(newRow.KeySkills, newRow(0), 0)
                newRow.HasSkills = newRow.KeySkills <> ""
                newRow.KeySkills = ""
                newRow.EndEdit()
                NorsaTixDataSet.Vacancies.AddVacanciesRow(newRow)
            Catch ex As Exception
                MessageBox.Show("ID = " + newRow(0) + "  " + ex.ToString)
            End Try
        Next

        For Each newRow In NorsaTixDataSet.Vacancies.Rows
            Try
                VacanciesTableAdapter1.Update(newRow)
            Catch ex As Exception
                MessageBox.Show("Vacancies " + newRow(0) + "  " + ex.ToString)
            End Try
        Next
        ListBox1.Items.Add(NorsaTixDataSet.Vacancies.Rows.Count.ToString & " Vacancies")
    End Sub
#End Region

    ''' <summary>
    ''' The text cut to at most length characters.
    ''' </summary>
    Private Function StringLimit(ByVal text As Object, ByVal length As Integer) As String
        ' The value goes through ToString, so a DBNull gives an empty string.
        ' StringLimit("abcdef", 4) gives "abcd", and text at or under the limit comes back
        ' unchanged.
        Dim s As String = text.ToString
        If s.Length > length Then Return s.Substring(0, length)
        Return s
    End Function

    ''' <summary>
    ''' A new key on every call: the time, a random number from Rnd and the run's key count, at
    ''' most 30 characters.
    ''' </summary>
    Private Function GetStringKey() As String
        keyCount += 1
        ' The key is twelve digits of the time, then the random part padded to five digits
        ' (CInt(Rnd() * 99999) lies from 0 to 99999), then the count. An Integer count has at most
        ' ten digits, so a key never passes 27 characters and fits the 30 allowed.
        Return Date.Now.ToString("yyMMddHHmmss") & CInt(Rnd() * 99999).ToString("00000") & keyCount.ToString
    End Function

    ''' <summary>
    ''' Removes "IT ", as Sectors and Companies do.
    ''' </summary>
    Private Function StripIT(ByVal text As String) As String
        ' Every occurrence is removed, case-sensitively and even inside words: "SPLIT X" becomes
        ' "SPLX", while "it " stays.
        Return text.Replace("IT ", "")
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Runs a statement that the user types against the NorsaTix database.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' InputBox gives an empty string when cancelled, so Cancel and an empty entry both end
        ' here without opening a connection.
        Dim sql As String = InputBox("SQL statement", "Enter SQL")
        If sql = "" Then Exit Sub
        Try
            ' This is a separate connection from the connect string, not dbConnect, and Using
            ' closes it even when the statement throws.
            Using sqlConnect As New SqlCeConnection(connect)
                sqlConnect.Open()
                Dim sqlCommand As SqlCeCommand = sqlConnect.CreateCommand()
                sqlCommand.CommandText = sql
                MessageBox.Show(sqlCommand.ExecuteNonQuery().ToString & " rows affected")
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Only the flag changes here; whichever of the two menu items was clicked last decides its
    ''' value.
    ''' </summary>
    Private Sub OutputLogsAsTablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputLogsAsTablesToolStripMenuItem.Click
        logsAsTables = True
    End Sub

    Private Sub OutputLogsAsRowsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputLogsAsRowsToolStripMenuItem.Click
        logsAsTables = False
    End Sub
End Class
