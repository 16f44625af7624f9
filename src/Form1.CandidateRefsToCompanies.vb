' Copies records from tables in the loaded source DataSet ds into the matching tables of the typed
' dataset, then saves them through table adapters that all share the dbConnect connection. Each
' method follows the same order: step the progress bar, point its adapter at dbConnect, build one
' new row per source row, save the rows one at a time, and log a count in ListBox1. A new row
' starts with ClearNulls and then has its fields copied, with text passed through StringLimit and
' dates or flags copied only when the source has a value. CandidatesList2 also reads ds
' "Vacancies" and usersList, and Companies hands overflow text to AddNotes and skills to
' CreateSkillInstances.
Imports System.Data.SqlServerCe
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Create and transfer dataset"

    ''' <summary>
    ''' Builds CandidateRefs rows from the source "References" table. Column 0 is copied as is, so
    ''' each new row keeps its source key.
    ''' </summary>
    Private Sub CandidateRefs()
        ProgressBar1.PerformStep()
        CandidateRefsTableAdapter1.Connection = dbConnect
        Dim row As DataRow
        Dim newRow As NorsaTixDataSet.CandidateRefsRow
        Dim nCount As Integer = 0
        For Each row In ds.Tables("References").Rows
            Try
                newRow = NorsaTixDataSet.CandidateRefs.NewRow
                ' ClearNulls runs first, so every assignment after it overrides whatever it put in
                ' that field. Fields skipped by the null checks keep the ClearNulls value.
                ClearNulls(newRow, row)
                newRow.Item(0) = row(0)
                ' Each text field goes to StringLimit with its own limit: 30 here, 20 for the
                ' status fields.
                newRow.CRBNo = StringLimit(row("CRBNo").ToString, 30)
                If Not row.IsNull("CRBSentDate") Then newRow.CRBSentDate = row("CRBSentDate")
                If Not row.IsNull("CRBIssuedDate") Then newRow.CRBIssuedDate = row("CRBIssuedDate")
                If Not row.IsNull("CRBExpiryDate") Then newRow.CRBExpiryDate = row("CRBExpiryDate")
                If Not row.IsNull("GTCCheckedDate") Then newRow.GTCCheckedDate = row("GTCCheckedDate")
                If Not row.IsNull("L99CheckedDate") Then newRow.L99CheckedDate = row("L99CheckedDate")
                If Not row.IsNull("Ref1SentDate") Then newRow.Ref1SentDate = row("Ref1SentDate")
                If Not row.IsNull("Ref1ReceivedDate") Then newRow.Ref1ReceivedDate = row("Ref1ReceivedDate")
                newRow.Ref1Status = StringLimit(row("Ref1Status").ToString, 20)
                If Not row.IsNull("Ref2SentDate") Then newRow.Ref2SentDate = row("Ref2SentDate")
                If Not row.IsNull("Ref2ReceivedDate") Then newRow.Ref2ReceivedDate = row("Ref2ReceivedDate")
                newRow.Ref2Status = StringLimit(row("Ref2Status").ToString, 20)
                newRow.IDNo = StringLimit(row("IDNo").ToString, 30)
                newRow.PassportNo = StringLimit(row("PassportNo").ToString, 30)
                newRow.WorkPermitRef = StringLimit(row("WorkPermitRef").ToString, 30)
                If Not row.IsNull("WorkPermitExpires") Then newRow.WorkPermitExpires = row("WorkPermitExpires")
                newRow.WorkPermitRequired = False
                NorsaTixDataSet.CandidateRefs.AddCandidateRefsRow(newRow)
            Catch ex As Exception
                ' A failing row is reported with its key and is not added. The loop then goes on
                ' to the next source row.
                MessageBox.Show("ID = " + newRow.Item(0) + "  " + ex.ToString)
            End Try
        Next
        ' Rows are saved one Update call at a time, so a row that fails is reported by its key and
        ' the remaining rows are still saved.
        Dim candidaterefsrow As NorsaTixDataSet.CandidateRefsRow
        For Each candidaterefsrow In NorsaTixDataSet.CandidateRefs.Rows
            Try
                CandidateRefsTableAdapter1.Update(candidaterefsrow)
            Catch ex As Exception
                MessageBox.Show("CandidateRefs " + candidaterefsrow.Item(0) + "  " + ex.ToString)
            End Try
        Next
        ' The count covers every row added to the table, including any whose Update failed.
        ListBox1.Items.Add(NorsaTixDataSet.CandidateRefs.Rows.Count.ToString + " CandidateRefs")
    End Sub

    ''' <summary>
    ''' Builds Candidates rows from the source "Contacts" table, using only rows whose column 1
    ''' holds 2.
    ''' </summary>
    Private Sub Candidates()
        ProgressBar1.PerformStep()
        CandidatesTableAdapter1.Connection = dbConnect
        Dim row As DataRow
        Dim newRow As NorsaTixDataSet.CandidatesRow
        Dim nCount As Integer = 0
        For Each row In ds.Tables("Contacts").Rows
            ' Rows with no value in column 1 are skipped before the comparison with 2.
            If Not row.IsNull(1) Then
                ' Check whether a candidate ie descriptor = 2
                If row(1) = 2 Then
                    Try
                        newRow = NorsaTixDataSet.Candidates.NewRow
                        ClearNulls(newRow, row)
                        newRow.Item(0) = row(0)
                        newRow.Descriptor = row("Descriptor")
                        newRow.PositionWanted = StringLimit(row("PositionWanted").ToString, 200)
                        newRow.SectorWanted = StringLimit(row("SectorWanted").ToString, 50)
                        newRow.JobType = StringLimit(row("PermanentJob").ToString, 25)
                        If Not row.IsNull("FullTime") Then newRow.FullTimeJob = row("FullTime")
                        If Not row.IsNull("Availability") Then newRow.Availability = row("Availability")
                        newRow.PermanentJob = StringLimit(row("PermanentJob").ToString, 25)
                        newRow.FullTimeJob = StringLimit(row("FullTimeJob").ToString, 25)
                        newRow.NINumber = StringLimit(row("NINumber").ToString, 25)
                        If Not row.IsNull("Placed") Then newRow.Placed = row("Placed")
                        If Not row.IsNull("DriveLicence") Then newRow.DriveLicence = row("DriveLicence")
                        newRow.ReasonDeclined = StringLimit(row("ReasonDeclined").ToString, 50)
                        newRow.SubLocation = StringLimit(row("SubLocation").ToString, 50)
                        newRow.Nationality = StringLimit(row("Nationality").ToString, 50)
                        newRow.WorkPermitRequired = False
                        If Not row.IsNull("StartDate") Then newRow.StartDate = row("StartDate")
                        If Not row.IsNull("RefsChecked") Then newRow.RefsChecked = row("RefsChecked")
                        If Not row.IsNull("DoB") Then newRow.DoB = row("DoB")
                        newRow.CanRelocate = False
                        ' Benefits keeps the SalaryWanted text as written, passed with a limit of
                        ' 300, while SalaryWanted below gets a number built from its digits.
                        newRow.Benefits = StringLimit(row("SalaryWanted").ToString, 300)
                        ' Strip non-numerics from SalaryWanted
                        Try
                            Dim strSalary As New StringBuilder
                            Dim chrOfString As Char
                            Dim strTemp As String = row("SalaryWanted").ToString
                            ' Keeps digits only and drops every other character. For example,
                            ' "£25,000 pa" becomes "25000".
                            For n As Integer = 0 To strTemp.Length - 1
                                chrOfString = strTemp(n)
                                If Char.IsDigit(chrOfString) Then strSalary.Append(chrOfString)
                            Next
                            ' With no digits at all, such as "negotiable", the salary is set to 0.
                            If Not strSalary.Length = 0 Then
                                newRow.SalaryWanted = strSalary.ToString
                            Else : newRow.SalaryWanted = 0
                            End If
                        Catch
                            ' Any failure while building or assigning the digit string also gives
                            ' 0, so the row is still added.
                            newRow.SalaryWanted = 0
                        End Try
                        newRow.ReasonDeclined = StringLimit(row("ReasonDeclined").ToString, 250)
                        newRow.HasCSCS = False
                        newRow.CSCSNo = ""
                        newRow.HasWorkPermit = False
                        newRow.PayRollNo = StringLimit(row("PayRollNo").ToString, 25)
                        newRow.RejectedKQ = False
                        newRow.RejectedComp = False
                        newRow.InvitedToAC = False
                        Try
                            ' Removes every "£" sign before the value is used. For example,
                            ' "£30000" gives "30000", and an empty result gives 0.
                            If row("CurrentSalary").ToString.Replace("£", "") <> "" Then
                                newRow.CurrentSalary = row("CurrentSalary").ToString.Replace("£", "")
                            Else : newRow.CurrentSalary = 0
                            End If
                        Catch ex As InvalidCastException
                            ' Only an InvalidCastException is handled here. Any other error
                            ' reaches the outer Catch, and the whole candidate is dropped.
                            newRow.CurrentSalary = 0
                        End Try
                        ' If SubLocation is still empty after the copy, it falls back to the
                        ' source "Sector" text with a limit of 50.
                        If newRow.SubLocation = "" Then newRow.SubLocation = StringLimit(row("Sector").ToString, 50)
                        newRow.EndEdit()
                        NorsaTixDataSet.Candidates.AddCandidatesRow(newRow)
                    Catch ex As Exception
                        ' On error the message shows no key, and this candidate is not added.
                        MessageBox.Show(ex.ToString)
                    End Try
                End If
            End If
        Next
        Dim candidatesrow As NorsaTixDataSet.CandidatesRow
        For Each candidatesrow In NorsaTixDataSet.Candidates.Rows
            Try
                CandidatesTableAdapter1.Update(candidatesrow)
            Catch ex As Exception
                MessageBox.Show("Candidates " + candidatesrow.Item(0) + "  " + ex.ToString)
            End Try
        Next
        ListBox1.Items.Add(NorsaTixDataSet.Candidates.Rows.Count.ToString + " Candidates")
    End Sub


    ''' <summary>
    ''' Builds CandidatesList2 rows from the source "CandidatesList2" table. Client, position and
    ''' company details come from the matching vacancy.
    ''' </summary>
    Private Sub CandidatesList2()
        ProgressBar1.PerformStep()
        CandidatesList2TableAdapter1.Connection = dbConnect
        ' An empty source table ends the method after the progress step and connection setup.
        ' Nothing is saved and no count is logged.
        If ds.Tables("CandidatesList2").Rows.Count = 0 Then Exit Sub
        Dim row As DataRow
        Dim newRow As NorsaTixDataSet.CandidatesList2Row
        Dim nCount As Integer = 0
        For Each row In ds.Tables("CandidatesList2").Rows
            Try
                newRow = NorsaTixDataSet.CandidatesList2.NewRow
                ClearNulls(newRow, row)
                newRow.Item(0) = row(0)
                newRow.JobNumber = StringLimit(row("JobNumber").ToString, 30)
                newRow.ContactId = StringLimit(row("ContactId").ToString, 30)
                newRow.DisplayName = StringLimit(row("DisplayName").ToString, 100)
                If Not row.IsNull("Interested") Then newRow.Interested = row("Interested")
                If Not row.IsNull("NotInterested") Then newRow.NotInterested = row("NotInterested")
                If Not row.IsNull("CVReceived") Then newRow.CVReceived = row("CVReceived")
                If Not row.IsNull("CVRevised") Then newRow.CVRevised = row("CVRevised")
                If Not row.IsNull("CVSent") Then newRow.CVSent = row("CVSent")
                If Not row.IsNull("DateCVSent") Then newRow.DateCVSent = row("DateCVSent")
                If Not row.IsNull("ToBeArranged") Then newRow.ToBeArranged = row("ToBeArranged")
                If Not row.IsNull("Interview1") Then newRow.Interview1 = row("Interview1")
                newRow.Interviewer = StringLimit(row("Interviewer").ToString, 30)
                newRow.InterviewNumber = StringLimit(row("InterviewNumber").ToString, 10)
                If Not row.IsNull("Rejected") Then newRow.Rejected = row("Rejected")
                If Not row.IsNull("Offered") Then newRow.Offered = row("Offered")
                If Not row.IsNull("Accepted") Then newRow.Accepted = row("Accepted")
                newRow.Notes = StringLimit(row("Notes").ToString, 1000)
                ' LastUpdate and RegDate get the time of this run rather than any value from the
                ' source.
                newRow.LastUpdate = DateTime.Now
                newRow.UserName = StringLimit(row("User").ToString, 25)
                If Not row.IsNull("Withdrawn") Then newRow.Withdrawn = row("Withdrawn")
                If Not row.IsNull("StartDate") Then newRow.StartDate = row("StartDate")
                If Not row.IsNull("RejectedOffer") Then newRow.RejectedOffer = row("RejectedOffer")
                newRow.ContactSource = StringLimit(row("ContactSource").ToString, 25)
                ' UserId is looked up in usersList using the UserName value just assigned, which
                ' is the StringLimit result for "User", not the raw text.
                newRow.UserId = usersList(newRow.UserName)
                newRow.RegDate = DateTime.Now
                ' Rows.Find looks up the source JobNumber in the primary key of the "Vacancies"
                ' table, so that table needs a primary key set. When no vacancy matches, ClientId,
                ' Position and Company keep their ClearNulls values.
                Dim row1 As DataRow = ds.Tables("Vacancies").Rows.Find(row("JobNumber"))
                If Not row1 Is Nothing Then
                    newRow.ClientId = row1("ContactId").ToString
                    newRow.Position = StringLimit(row1("JobTitle").ToString, 200)
                    newRow.Company = StringLimit(row1("Company").ToString, 100)
                End If
                ' CompanyId is always set to an empty string, whatever the vacancy holds.
                newRow.CompanyId = ""
                newRow.EndEdit()
                NorsaTixDataSet.CandidatesList2.AddCandidatesList2Row(newRow)
            Catch ex As Exception
                ' A failing row is reported without its key and is skipped.
                MessageBox.Show(ex.ToString)
            End Try
        Next
        Dim candidatesList2row As NorsaTixDataSet.CandidatesList2Row
        For Each candidatesList2row In NorsaTixDataSet.CandidatesList2.Rows
            Try
                CandidatesList2TableAdapter1.Update(candidatesList2row)
            Catch ex As Exception
                MessageBox.Show("CandidatesList2 " + candidatesList2row.Item(0) + "  " + ex.ToString)
            End Try
        Next
        ListBox1.Items.Add(NorsaTixDataSet.CandidatesList2.Rows.Count.ToString + " CandidatesList2")
    End Sub

    ''' <summary>
    ''' Builds Companies rows from the source "Companies" table. Description text longer than 3500
    ''' characters goes to AddNotes, and the skills text goes to CreateSkillInstances.
    ''' </summary>
    Private Sub Companies()
        ProgressBar1.PerformStep()
        CompaniesTableAdapter1.Connection = dbConnect
        Dim row As DataRow
        Dim newRow As NorsaTixDataSet.CompaniesRow
        Dim nCount As Integer = 0
        For Each row In ds.Tables("Companies").Rows
            Try
                newRow = NorsaTixDataSet.Companies.NewRow
                ClearNulls(newRow, row)
                newRow.Item(0) = row(0)
                newRow.CompanyName = StringLimit(row("CompanyName").ToString, 100)
                ' The Description field gets the text with a limit of 3500. Any text past position
                ' 3500 is handed to AddNotes in the steps below.
                newRow.Description = StringLimit(row("Description").ToString, 3500)
                Dim descLength As Integer = row("Description").ToString.Length
                If descLength > 3500 Then
                    Dim lowerLimit As Integer = 3500
                    Dim seq As Integer = 0
                    ' Sends full 4000-character chunks, numbering them with seq from 0. For
                    ' example, a length of 12000 gives chunks 3500–7500 (seq 0) and 7500–11500
                    ' (seq 1). The 500-character remainder then goes with seq 2.
                    While lowerLimit + 4000 <= row("Description").ToString.Length
                        ' AddNotes runs before this company row is added or saved, and it uses the
                        ' company key copied from column 0.
                        AddNotes(row("Description").ToString.Substring(lowerLimit, 4000), newRow.Item(0), seq)
                        lowerLimit = lowerLimit + 4000
                        seq = seq + 1
                    End While
                    ' Sends any tail shorter than 4000. A length of exactly 7500 leaves a tail of
                    ' 0, so no extra call is made.
                    If descLength - lowerLimit > 0 Then
                        AddNotes(row("Description").ToString.Substring(lowerLimit, descLength - lowerLimit), newRow.Item(0), seq)
                    End If
                End If
                newRow.WebSite = StringLimit(row("WebSite").ToString, 100)
                newRow.TelNo = StringLimit(row("TelNo").ToString, 30)
                ' The "IT " text is removed after the limit of 50 is applied, so the stored sector
                ' can end up shorter than 50.
                newRow.Sector = StringLimit(row("Sector").ToString, 50).Replace("IT ", "")
                newRow.CompanySkills = StringLimit(row("CompanySkills").ToString, 100)
                newRow.CompanyLog = StringLimit(row("Log").ToString, 25)
                newRow.UserId = ""
                newRow.Owner = StringLimit(row("Owner").ToString, 30)
                If Not row("RegDate") Is DBNull.Value Then newRow.RegDate = row("RegDate")
                ' Lastupdate defaults to the current time and is replaced only when the source has
                ' a value. RegDate is set only from the source.
                newRow.Lastupdate = DateTime.Now
                If Not row("Lastupdate") Is DBNull.Value Then newRow.Lastupdate = row("Lastupdate")
                newRow.Postcode = StringLimit(row("Postcode").ToString, 15)
                If Not row.IsNull("MoreOnfile") Then newRow.MoreOnFile = row("MoreOnFile")
                newRow.CompanyRegNo = StringLimit(row("CompanyRegNo").ToString, 25)
                newRow.VATNo = StringLimit(row("VATNo").ToString, 25)
                newRow.AccountsContact = StringLimit(row("AccountsContact").ToString, 50)
                newRow.AccountsId = row("AccountsId").ToString
                ' Location is copied only when the source table has that column, so source tables
                ' without it still load.
                If ds.Tables("Companies").Columns.Contains("Location") Then newRow.Location = StringLimit(row("Location").ToString, 50)
                newRow.Segment = ""
                ' Skills are passed to CreateSkillInstances with the company key and 0. HasSkills
                ' is set from the text before CompanySkills is blanked, so the clear must come
                ' last. The company row itself saves no skills text.
                CreateSkillInstances(newRow.CompanySkills, newRow.Item(0), 0)
                If Not newRow.CompanySkills.ToString = "" Then
                    newRow.HasSkills = True
                Else : newRow.HasSkills = False
                End If
                newRow.CompanySkills = ""
                newRow.EndEdit()
                NorsaTixDataSet.Companies.AddCompaniesRow(newRow)
            Catch ex As Exception
                ' A failing company is reported with its key and skipped. Notes or skills already
                ' passed on for it are not undone here.
                MessageBox.Show("ID = " + newRow.Item(0) + "  " + ex.ToString)
            End Try
        Next
        Dim companiesrow As NorsaTixDataSet.CompaniesRow
        For Each companiesrow In NorsaTixDataSet.Companies.Rows
            Try
                ' As in the other methods, each row is saved by its own Update call, so one
                ' failure does not stop the rest.
                CompaniesTableAdapter1.Update(companiesrow)
            Catch ex As Exception
                MessageBox.Show("Companies " + companiesrow.Item(0) + "  " + ex.ToString)
            End Try
        Next
        ' The logged count includes rows added to the table even if their save failed.
        ListBox1.Items.Add(NorsaTixDataSet.Companies.Rows.Count.ToString + " Companies")

    End Sub


#End Region

End Class
