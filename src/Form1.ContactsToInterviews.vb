' Copies rows from the source tables in ds into the matching typed tables of NorsaTixDataSet, then
' saves them through table adapters bound to dbConnect. Each routine advances ProgressBar1 and
' builds one typed row per source row. Strings are cut by StringLimit and user names are resolved
' to ids through usersList. The table is then saved row by row and a count is logged in ListBox1.
' Errors are caught per row in both the fill and save loops and shown in a message box, so one bad
' row does not stop the rest. Contacts also moves long comments into Notes rows and splits skill
' lists into Skills and SkillInstances rows; these are only added to the dataset here, and none of
' the shown adapters saves them.
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Accounts"

    ''' <summary>
    ''' Add details of Contacts 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Contacts()
        Dim vRow As DataRow
        Dim newRow As NorsaTixDataSet.ContactsRow
        Dim seqNo As Integer = 0

        ' The bar steps once per routine. Unlike the other routines, Contacts has no early exit
        ' for an empty source table, so the loops do nothing and the count is still logged.
        ProgressBar1.PerformStep()

        ' Binding the adapter to the shared dbConnect connection makes the Update calls below
        ' write through that connection.
        ContactsTableAdapter1.Connection = Me.dbConnect

        'Feed Data
        For Each vRow In ds.Tables("Contacts").Rows

            Try
                ' A row made by NewRow stays detached until AddContactsRow, so an exception before
                ' that point keeps it out of the table and it is never saved.
                newRow = Me.NorsaTixDataSet.Contacts.NewRow
                ClearNulls(newRow, vRow)

                ' The first column carries the source key unchanged and is also passed as ObjectId
                ' and ContactId to the skill and note rows built below.
                newRow(0) = vRow(0) 'CandidateId

                If vRow.IsNull("Descriptor") Then
                    newRow.Descriptor = 0
                Else
                    newRow.Descriptor = vRow("Descriptor")
                End If

                ' LastUpdate records the import time, with both date and clock time, rather than a
                ' source value.
                newRow.LastUpdate = DateTime.Now

                newRow.UserName = StringLimit(vRow("Username").ToString, 30)
                ' The lookup uses the truncated name, so a source user name longer than 30
                ' characters is looked up in its cut form.
                newRow.UserId = usersList(newRow.UserName)

                newRow.FirstName = StringLimit(vRow("FirstName").ToString, 50)
                newRow.LastName = StringLimit(vRow("LastName").ToString, 100)
                newRow.DisplayName = StringLimit(vRow("DisplayName").ToString, 100)
                newRow.Type = StringLimit(vRow("Type").ToString, 30)
                newRow.Title = StringLimit(vRow("Title").ToString, 10)
                newRow.JobTitle = StringLimit(vRow("JobTitle").ToString, 250)
                newRow.Company = StringLimit(vRow("Company").ToString, 100)
                newRow.CompanyId = StringLimit(vRow("CompanyId").ToString, 30)


                newRow.Department = StringLimit(vRow("Department").ToString, 50)

                newRow.Sector = Me.StringLimit(vRow("Sector").ToString, 50)

                ' A RegDate that CDate cannot convert, such as free text, falls back to the
                ' current time; a null leaves the field as it stood after ClearNulls.
                Try
                    If vRow("RegDate") IsNot DBNull.Value Then
                        newRow.RegDate = CDate(vRow("RegDate"))
                    End If
                Catch ex As Exception
                    newRow.RegDate = Date.Now
                End Try

                ' LastReviewDate is assigned without CDate, so the source value must already
                ' convert to the column type, or the row goes to the outer catch.
                If vRow("LastReviewDate") IsNot DBNull.Value Then
                    newRow.LastReviewDate = vRow("LastReviewDate")
                End If

                If vRow("DateEmailed") IsNot DBNull.Value Then
                    newRow.DateEmailed = CDate(vRow("DateEmailed"))
                End If

                newRow.Email = StringLimit(vRow("Email").ToString, 100)
                newRow.EMail2 = StringLimit(vRow("Email2").ToString, 100)


                If vRow.IsNull("AgreedToEmail") = False Then
                    newRow.AgreedToEmail = CBool(vRow("AgreedToEmail"))
                End If

                If vRow.IsNull("AgreedTerms") = False Then
                    newRow.AgreedTerms = CBool(vRow("AgreedTerms"))
                End If

                newRow.DirectTel = StringLimit(vRow("DirectTel").ToString, 50)
                newRow.WorkTel = StringLimit(vRow("WorkTel").ToString, 50)
                newRow.MobileTel = StringLimit(vRow("MobileTel").ToString, 50)
                newRow.HomeTel = StringLimit(vRow("HomeTel").ToString, 50)
                newRow.Fax = StringLimit(vRow("Fax").ToString, 25)
                newRow.WebSite = StringLimit(vRow("Website").ToString, 100)

                newRow.Address1 = StringLimit(vRow("Address1").ToString, 100)
                newRow.Address2 = StringLimit(vRow("Address2").ToString, 100)
                newRow.Address3 = StringLimit(vRow("Address3").ToString, 100)
                newRow.PostCode = StringLimit(vRow("Postcode").ToString, 25)
                newRow.City = StringLimit(vRow("City/Town").ToString, 50)
                newRow.County = StringLimit(vRow("County").ToString, 25)
                newRow.Country = StringLimit(vRow("Country").ToString, 25)


                newRow.ContactStatus = StringLimit(vRow("ContactStatus").ToString, 25)
                newRow.ContactSource = StringLimit(vRow("ContactSource").ToString, 100)

                newRow.KeySkill = StringLimit(vRow("KeySkill").ToString, 100)

                newRow.Source = Me.StringLimit(vRow("Source").ToString, 25)
                newRow.Location = Me.StringLimit(vRow("Location").ToString, 50)
                newRow.PrimarySkills = Me.StringLimit(vRow("PrimarySkills").ToString, 30)

                newRow.AltContact = Me.StringLimit(vRow("AltContact").ToString, 30)
                newRow.AltContactId = Me.StringLimit(vRow("AltContactId").ToString, 30)

                ' MoreOnFIle defaults to False and is overwritten only when the source holds a
                ' value.
                newRow.MoreOnFIle = False
                If vRow.IsNull("MoreOnFile") = False Then
                    newRow.MoreOnFIle = CBool(vRow("MoreOnFile"))
                End If
                ' A CandidateRef that CInt cannot read, such as "abc", becomes 0, and an empty
                ' string leaves the field untouched. CInt rounds decimal text, so "12.6" is stored
                ' as 13.
                Try
                    If vRow("CandidateRef").ToString <> "" Then
                        newRow.CandidateRef = CInt(vRow("CandidateRef").ToString)
                    End If

                Catch ex As Exception
                    newRow.CandidateRef = 0
                End Try

                ' Comments keeps at most 3500 characters; the code below moves any longer text
                ' into Notes rows.
                newRow.Comments = StringLimit(vRow("Comments").ToString, 3500)


                ' The tail from character 3500 onward goes into Notes in 4000-character chunks
                ' numbered from 0, with any shorter remainder as a final chunk. For a
                ' 9000-character comment, the loop stores characters 3500 to 7499 as seq 0 and
                ' moves strStart to 7500. Since 7500 + 4000 exceeds 9000 the loop ends, and the
                ' last 1500 characters become seq 1. A comment of 3500 characters or fewer adds no
                ' notes.
                Dim len As Integer = vRow("Comments").ToString.Length
                'Add notes to note collections
                If len > 3500 Then
                    Dim strStart As Integer = 3500
                    ' seqNo restarts for each contact, so SeqNo orders the chunks within one
                    ' ContactId.
                    seqNo = 0
                    Do While strStart + 4000 <= vRow("Comments").ToString.Length
                        AddNotes(vRow("Comments").ToString.Substring(strStart, 4000), newRow(0), seqNo)
                        strStart = strStart + 4000
                        seqNo = seqNo + 1
                    Loop
                    ' This guard skips an empty final chunk when the tail is an exact multiple of
                    ' 4000; a 7500-character comment gives one chunk in the loop and stops here.
                    If len - strStart > 0 Then
                        AddNotes(vRow("Comments").ToString.Substring(strStart, len - strStart), newRow(0), seqNo)
                    End If

                End If

                ' HasSkills must be worked out before the skill strings are cleared below, because
                ' afterwards both fields are empty.
                If newRow.KeySkill.ToString <> "" Or newRow.PrimarySkills.ToString <> "" Then
                    newRow.HasSkills = True
                Else : newRow.HasSkills = False
                End If

                ' KeySkill entries are registered with skill type 0 and PrimarySkills entries with
                ' type 1, both keyed to this contact. The text fields are then blanked, so the
                ' skills are held in SkillInstances rows.
                CreateSkillInstances(newRow.KeySkill, newRow(0), 0)
                newRow.KeySkill = ""

                CreateSkillInstances(newRow.PrimarySkills, newRow(0), 1)
                newRow.PrimarySkills = ""

                ' Newsletter and HasCertifications are set to False for every imported contact.
                newRow.Newsletter = False
                newRow.HasCertifications = False

                newRow.EndEdit()
                Me.NorsaTixDataSet.Contacts.AddContactsRow(newRow)

            Catch e As Exception
                MessageBox.Show("ID = " + newRow(0) + "  " + e.ToString)
            End Try
        Next

        ' Each row is saved separately, so a failure is reported and the loop moves on. Rows added
        ' in this run are in the Added state, so Update inserts them.
        For Each newRow In Me.NorsaTixDataSet.Contacts.Rows
            Try
                ContactsTableAdapter1.Update(newRow)
            Catch e As Exception
                MessageBox.Show("Contacts " + newRow(0) + "  " + e.ToString())
            End Try
        Next

        ' The count is of all rows in the typed Contacts table, including any whose save failed.
        Me.ListBox1.Items.Add(Me.NorsaTixDataSet.Contacts.Rows.Count.ToString + " Contacts")

    End Sub

    ''' <summary>
    ''' Splits a comma separated skill list and adds one SkillInstances row per non-empty entry,
    ''' linking ObjectId to a Skills row that is found by name or created on the spot. For
    ''' "C#,SQL,,C#" the empty piece is skipped, and C# gets two instance rows, each with HitsCount
    ''' 1, sharing one Skills row.
    ''' </summary>
    Private Sub CreateSkillInstances(ByVal skillsString As String, ByVal ObjectId As String, ByVal skillType As Integer)
        Dim r As NorsaTixDataSet.SkillsRow
        Dim rSkillInstance As NorsaTixDataSet.SkillInstancesRow

        If skillsString <> "" Then

            Dim skillList As String() = skillsString.Split(",")
            For Each skill As String In skillList
                If skill <> "" Then
                    Dim sid As String = FindSkill(skill)
                    ' A new Skills row is added to the table at once, so later lookups for this or
                    ' later contacts find it instead of creating a duplicate. Its SkillType comes
                    ' from the first list the name appeared in.
                    If sid = "" Then
                        'Add to Skills table
                        r = Me.NorsaTixDataSet.Skills.NewRow
                        ' GetStringKey supplies the new primary key, and the same value becomes
                        ' sid for the instance row.
                        r(0) = GetStringKey()
                        r.Skill = StringLimit(skill.Trim, 50)
                        r.SkillType = skillType
                        ' Every skill created here is placed under generalSector.
                        r.SectorId = generalSector
                        r.EndEdit()
                        NorsaTixDataSet.Skills.AddSkillsRow(r)
                        sid = r(0)
                    End If

                    rSkillInstance = Me.NorsaTixDataSet.SkillInstances.NewRow
                    rSkillInstance(0) = GetStringKey()
                    rSkillInstance.ObjectId = ObjectId
                    rSkillInstance.SkillId = sid
                    rSkillInstance.HitsCount = 1
                    rSkillInstance.EndEdit()
                    NorsaTixDataSet.SkillInstances.Rows.Add(rSkillInstance)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns the key of the first Skills row whose name matches, or an empty string when none
    ''' does; the caller treats the empty string as not found. Matching follows the DataTable's
    ''' CaseSensitive setting.
    ''' </summary>
    Private Function FindSkill(ByVal skill As String) As String
        Dim r() As NorsaTixDataSet.SkillsRow
        ' The name is trimmed and cut to 50 characters as it is stored. Single quotes are then
        ' doubled because the value is placed inside a quoted DataTable.Select filter. A name like
        ' O'Brien would otherwise break the expression.
        r = Me.NorsaTixDataSet.Skills.Select(String.Format("Skill = '{0}'", StringLimit(skill.Trim, 50).Replace("'", "''")))
        If r.Length > 0 Then
            Return r(0)(0)
        Else
            Return ""
        End If
    End Function

#Region "Notes"
    ''' <summary>
    ''' Notes arrive at this sub routine from the native comments in various base tables and are added here as rows ONLY. 
    ''' The TABLE UPDATING is controlled by the calling process.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddNotes(ByVal text As String, ByVal contactId As String, ByVal seq As Integer)

        Dim newRow As NorsaTixDataSet.NotesRow
        newRow = Me.NorsaTixDataSet.Notes.NewRow
        ' Each note gets a fresh key. ContactId and SeqNo together tie the chunk to its contact
        ' and to its place in the original comment.
        newRow(0) = GetStringKey()
        newRow.ContactId = contactId
        newRow.SeqNo = seq
        newRow.Text = text
        newRow.EndEdit()
        Me.NorsaTixDataSet.Notes.AddNotesRow(newRow)

    End Sub

#End Region
#End Region

#Region "Contracts"

    ''' <summary>
    ''' Follows the Contacts pattern without skill or note handling. The progress step comes before
    ''' the empty-table check, so the bar still advances when there is nothing to copy. An empty
    ''' source table also skips the count line in ListBox1.
    ''' </summary>
    Private Sub Contracts2()
        ProgressBar1.PerformStep()
        If ds.Tables("Contracts2").Rows.Count = 0 Then
            Exit Sub
        End If
        Dim vRow As DataRow
        Dim newRow As NorsaTixDataSet.Contracts2Row

        Contracts2TableAdapter1.Connection = Me.dbConnect
        Dim seqNo As Integer = 0

        'Feed Data
        For Each vRow In ds.Tables("Contracts2").Rows
            Try
                newRow = Me.NorsaTixDataSet.Contracts2.NewRow
                ClearNulls(newRow, vRow)

                newRow(0) = vRow(0)

                newRow.CompanyName = StringLimit(vRow("CompanyName").ToString, 100)
                newRow.CompanyId = StringLimit(vRow("CompanyId").ToString, 30)
                ' ClientId is copied in full, without a length limit.
                newRow.ClientId = vRow("ClientId").ToString
                newRow.DisplayName = StringLimit(vRow("DisplayName").ToString, 100)

                ' Start and end dates are copied only when present and without conversion;
                ' otherwise they keep the value left after ClearNulls.
                If vRow("StartDate") IsNot DBNull.Value Then
                    newRow.StartDate = vRow("StartDate")
                End If
                If vRow("EndDate") IsNot DBNull.Value Then
                    newRow.EndDate = vRow("EndDate")
                End If
                newRow.PurchaseRef = StringLimit(vRow("Purchaseref").ToString, 100)
                newRow.Location = StringLimit(vRow("Location").ToString, 50)


                newRow.Username = StringLimit(vRow("UserName").ToString, 30)
                ' As in Contacts, the user id is found through the 30-character cut name.
                newRow.UserId = usersList(newRow.Username)

                If vRow.IsNull("PayPlan") = False Then
                    newRow.Payplan = vRow("PayPlan")
                End If

                If vRow.IsNull("StandardHours") = False Then
                    newRow.StandardHours = vRow("StandardHours")
                End If

                newRow.Status = StringLimit(vRow("Status").ToString, 20)
                newRow.Notes = StringLimit(vRow("Notes").ToString, 1000)
                newRow.Description = StringLimit(vRow("Description").ToString, 100)
                newRow.ReportTo = StringLimit(vRow("ReportTo").ToString, 50)
                newRow.InvoicesTo = StringLimit(vRow("InvoicesTo").ToString, 50)
                newRow.SiteName = StringLimit(vRow("SiteName").ToString, 30)
                newRow.ClientAccount = StringLimit(vRow("ClientAccount").ToString, 30)

                newRow.SiteReference = StringLimit(vRow("SiteReference").ToString, 30)
                ' Sector and Segment are not read from the source and are set empty for every
                ' contract.
                newRow.Sector = ""
                newRow.Segment = ""

                Me.NorsaTixDataSet.Contracts2.AddContracts2Row(newRow)

            Catch e As Exception
                MessageBox.Show(e.ToString)
            End Try
        Next

        ' Saved row by row as in Contacts, so one failed insert is reported and the rest continue.
        For Each newRow In Me.NorsaTixDataSet.Contracts2.Rows
            Try
                Contracts2TableAdapter1.Update(newRow)
            Catch e As Exception
                MessageBox.Show("Contracts2 " + newRow(0) + "  " + e.ToString())
            End Try
        Next
        Me.ListBox1.Items.Add(Me.NorsaTixDataSet.Contracts2.Rows.Count.ToString + " Contgracts2")

    End Sub

#End Region

#Region "Desktop Routine"

    ''' <summary>
    ''' Copies Desktop rows with the same fill-then-save pattern; the source names its user column
    ''' User rather than Username.
    ''' </summary>
    Private Sub DeskTop()
        ProgressBar1.PerformStep()
        If ds.Tables("Desktop").Rows.Count = 0 Then
            Exit Sub
        End If
        Dim vRow As DataRow
        Dim newRow As NorsaTixDataSet.DesktopRow

        DesktopTableAdapter1.Connection = Me.dbConnect
        Dim seqNo As Integer = 0

        'Feed Data
        For Each vRow In ds.Tables("Desktop").Rows
            Try
                newRow = Me.NorsaTixDataSet.Desktop.NewRow
                ClearNulls(newRow, vRow)

                newRow(0) = vRow(0) 'RowId

                newRow.UserName = StringLimit(vRow("User").ToString, 30)
                ' DeskTopType, XCoord and YCoord are assigned straight from the source without a
                ' null test. A value that cannot convert raises an exception, caught below, and
                ' that row is not added.
                newRow.DeskTopType = vRow("DeskTopType")
                newRow.Ref = StringLimit(vRow("Ref").ToString, 500)


                newRow.Folder = StringLimit(vRow("Folder").ToString, 50)
                newRow.Filename = StringLimit(vRow("Filename").ToString, 50)
                newRow.Text = StringLimit(vRow("Text").ToString, 300)
                newRow.XCoord = vRow("Xcoord")
                newRow.YCoord = vRow("YCoord")

                ' The id lookup reads the already truncated UserName, so it has to come after that
                ' assignment.
                newRow.UserId = usersList(newRow.UserName)

                Me.NorsaTixDataSet.Desktop.AddDesktopRow(newRow)

            Catch e As Exception
                MessageBox.Show(e.ToString)
            End Try
        Next

        For Each newRow In Me.NorsaTixDataSet.Desktop.Rows
            Try
                DesktopTableAdapter1.Update(newRow)
            Catch e As Exception
                MessageBox.Show("Desktop " + newRow(0) + "  " + e.ToString())
            End Try
        Next

        Me.ListBox1.Items.Add(Me.NorsaTixDataSet.Desktop.Rows.Count.ToString + " Desktop")
    End Sub

#End Region


    ''' <summary>
    ''' Copies diary entries in the same pattern. The source Date becomes ItemDate, while Time is
    ''' kept as text of at most 10 characters.
    ''' </summary>
    Private Sub DiaryTable()

        ProgressBar1.PerformStep()
        If ds.Tables("DiaryTable").Rows.Count = 0 Then
            Exit Sub
        End If
        Dim vRow As DataRow
        Dim newRow As NorsaTixDataSet.DiaryTableRow

        DiaryTableTableAdapter1.Connection = Me.dbConnect
        Dim seqNo As Integer = 0

        'Feed Data
        For Each vRow In ds.Tables("DiaryTable").Rows
            Try
                newRow = Me.NorsaTixDataSet.DiaryTable.NewRow
                ClearNulls(newRow, vRow)

                newRow(0) = vRow(0) 'Row id

                newRow.Username = StringLimit(vRow("User"), 100)
                newRow.ItemDate = vRow("Date")
                newRow.Time = StringLimit(vRow("Time").ToString, 10)
                newRow.Subject = StringLimit(vRow("Subject").ToString, 500)
                newRow.Text = StringLimit(vRow("Text").ToString, 1000)

                ' A null Type becomes 0, while a null TaskCompleted leaves the field as set by
                ' ClearNulls.
                If vRow.IsNull("Type") Then
                    newRow.Type = 0
                Else
                    newRow.Type = vRow("Type")
                End If

                If vRow.IsNull("TaskCompleted") = False Then
                    newRow.TaskCompleted = vRow("TaskCompleted")
                End If

                newRow.ContactId = vRow("ContactId").ToString

                newRow.UserId = usersList(newRow.Username)

                ' Icon is not taken from the source; every entry gets 0.
                newRow.Icon = 0

                Me.NorsaTixDataSet.DiaryTable.AddDiaryTableRow(newRow)

            Catch e As Exception
                MessageBox.Show(e.ToString)
            End Try
        Next

        For Each newRow In Me.NorsaTixDataSet.DiaryTable.Rows
            Try
                DiaryTableTableAdapter1.Update(newRow)
            Catch e As Exception
                MessageBox.Show("DiaryTable " + newRow(0) + "  " + e.ToString())
            End Try
        Next

        Me.ListBox1.Items.Add(Me.NorsaTixDataSet.DiaryTable.Rows.Count.ToString + " Diary Entries")
    End Sub


    ''' <summary>
    ''' Copies interview records in the same pattern. The source Date column becomes InterviewDate,
    ''' and RegDate is stamped with today's date at midnight, unlike Contacts, which stores the
    ''' current time in LastUpdate.
    ''' </summary>
    Private Sub Interviews()
        ProgressBar1.PerformStep()
        If ds.Tables("Interviews").Rows.Count = 0 Then
            Exit Sub
        End If
        Dim vRow As DataRow
        Dim newRow As NorsaTixDataSet.InterviewsRow

        InterviewsTableAdapter1.Connection = Me.dbConnect
        Dim seqNo As Integer = 0

        'Feed Data
        For Each vRow In ds.Tables("Interviews").Rows
            Try
                newRow = Me.NorsaTixDataSet.Interviews.NewRow
                ClearNulls(newRow, vRow)

                newRow(0) = vRow(0) 'RowId

                newRow.VacancyId = vRow("VacancyId").ToString
                newRow.CandidateId = vRow("CandidateId").ToString
                newRow.ClientId = vRow("ClientId").ToString
                newRow.Job = StringLimit(vRow("Job").ToString, 100)
                newRow.Company = StringLimit(vRow("Company").ToString, 100)

                If vRow.IsNull("Date") = False Then
                    newRow.InterviewDate = vRow("Date")
                End If

                newRow.Username = StringLimit(vRow("Username").ToString, 30)

                If vRow.IsNull("Notified") = False Then
                    newRow.Notified = vRow("Notified")
                End If

                If vRow.IsNull("CandidatestatusRecord") = False Then
                    newRow.CandidateStatusRecord = vRow("CandidateStatusRecord")
                End If

                newRow.CandidateName = StringLimit(vRow("Candidatename").ToString, 100)
                newRow.ClientName = StringLimit(vRow("Clientname").ToString, 100)

                If vRow.IsNull("InterviewNo") = False Then
                    newRow.InterviewNo = vRow("InterviewNo")
                End If
                newRow.Address1 = StringLimit(vRow("Address1").ToString, 100)
                newRow.Address2 = StringLimit(vRow("Address2").ToString, 50)
                ' Address3, City and Postcode are not read from the source and are set empty.
                newRow.Address3 = ""
                newRow.Interviewer = StringLimit(vRow("Interviewer").ToString, 50)
                newRow.Status = StringLimit(vRow("Status").ToString, 20)
                newRow.Notes = StringLimit(vRow("Notes").ToString, 2500)
                newRow.MapRef = StringLimit(vRow("MapRef").ToString, 100)
                newRow.Station = StringLimit(vRow("Station").ToString, 50)
                newRow.Telephone = StringLimit(vRow("Telephone").ToString, 25)
                ' UserId comes from the cut Username, as in the other routines.
                newRow.UserId = usersList(newRow.Username)
                newRow.RegDate = DateTime.Today
                newRow.City = ""
                newRow.Postcode = ""
                newRow.EndEdit()
                Me.NorsaTixDataSet.Interviews.AddInterviewsRow(newRow)

            Catch e As Exception
                MessageBox.Show(e.ToString)
            End Try
        Next

        ' Saved row by row; the message names the table and the key of any row that fails.
        For Each newRow In Me.NorsaTixDataSet.Interviews.Rows
            Try
                InterviewsTableAdapter1.Update(newRow)
            Catch e As Exception
                MessageBox.Show("Interviews " + newRow(0) + "  " + e.ToString())
            End Try
        Next
        ' The logged count covers every row in the typed Interviews table, including any whose
        ' save failed.
        Me.ListBox1.Items.Add(Me.NorsaTixDataSet.Interviews.Rows.Count.ToString + " Interviews")
    End Sub

End Class
