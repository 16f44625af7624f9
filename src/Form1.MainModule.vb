' Converts an exported data set into a new SQL Server Compact database file, then rearranges the
' data folders on the data drive. Button1_Click drives the run. ReadData decrypts the export into
' the shared DataSet ds, a template database is copied into dataFolder, and the shared dbConnect
' is opened on it. One method per table then copies rows from ds into the typed dataset and saves
' them through that connection. Each table method builds a typed row, lets ClearNulls default its
' nulls, copies and length-limits the fields, adds the row, and then saves row by row so that one
' bad row only raises a message.
Imports System
Imports System.Data
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
#End Region

#Region "Main Module"
    ''' <summary>
    ''' Each stage is gated separately: CheckBox1 runs the database conversion and CheckBox2 moves
    ''' the folders. The template folders are created on every click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim dr As NorsaTixDataSet.SkillsRow
        Dim result As DialogResult
        Dim oldname As String
        Dim exmess As Exception
        If CheckBox1.Checked = True Then
            ' Nothing is touched until the export has been read into ds, so a missing or
            ' unreadable file leaves the disk unchanged.
            If ReadData() = False Then Exit Sub
            Button1.Enabled = False
            ' The backup name embeds the current time as an OLE Automation date, so a value of
            ' 45000.5 gives a name ending "_45000.5.sdf" and successive runs do not collide.
            oldname = dataFolder & "\NorsaTix_" & Date.Now.ToOADate.ToString & ".sdf"
            If IO.File.Exists(dataFolder & "\NorsaTix.sdf") = True Then
                ' Yes discards the existing database and No keeps it under the dated name. Cancel
                ' ends the whole application through End, not just this handler.
                result = MessageBox.Show("Database file already exists - do you want to delete it ?", "RS Data Conversion", MessageBoxButtons.YesNoCancel)
                Select Case result
                    Case DialogResult.Yes
                        IO.File.Delete(dataFolder & "\NorsaTix.sdf")
                    Case DialogResult.No
                        IO.File.Move(dataFolder & "\NorsaTix.sdf", oldname)
                        MessageBox.Show("Database file re-named to: " & oldname)
                    Case DialogResult.Cancel
                        End
                End Select
            End If
            ' File.Copy does not overwrite, so the steps above must have removed or renamed any
            ' existing file first.
            IO.File.Copy("C:\program files\EVRORO\SylaVia\NorsaTix.sdf", dataFolder & "\NorsaTix.sdf")
            connect = "Data Source = " & dataFolder & "\NorsaTix.sdf; Password = YOUR_DB_PASSWORD"
            dbConnect.ConnectionString = connect

            ' The Try has no Catch, so an exception escaping a table method skips every later step
            ' and leaves the handler. Finally still closes the connection.
            Try
                dbConnect.Open()
                ' The Notes adapter is created before the table methods run and kept in a field,
                ' so the Notes table can be saved in one call near the end.
                notesTableAdapter = New SqlCeDataAdapter
                notesTableAdapter.SelectCommand = New SqlCeCommand("Select * FROM Notes", dbConnect)
                ' Attaching the command builder lets the adapter generate its insert and update
                ' commands from the SELECT * statement. Without it, Update has no commands to run.
                Dim notesCommandBuilder As New SqlCeCommandBuilder
                notesCommandBuilder.DataAdapter = notesTableAdapter
                Cursor.Current = Cursors.WaitCursor

                ' The call order is also the save order, because most of these methods write to
                ' the database as they go.
                Users()
                Sectors()
                Skills()
                Addresses()
                Attachments()
                BankDetails()
                CandidateRefs()
                Candidates()
                CandidatesList2()
                Companies()
                Contacts()
                Contracts2()
                DeskTop()
                DiaryTable()
                Interviews() 'interviews before vacancyuserefs
                Locations()
                LogItems()
                LogNotes()
                OperativesTime()
                Positions()
                Services()
                Settings()
                SMSTexts()
                Status()
                Types()
                Vacancies()

                ' The Skills rows are saved here, after every table method has run. Each row is
                ' saved separately so that a failure is reported with its key and the loop
                ' continues.
                For Each dr In NorsaTixDataSet.Skills.Rows
                    Try
                        SkillsTableAdapter1.Update(dr)
                    Catch exmess
                        MessageBox.Show("Skills " + dr(0) + "  " + exmess.ToString)
                    End Try
                Next
                ListBox1.Items.Add((NorsaTixDataSet.Skills.Rows.Count).ToString & " Skills")
                Try
                    ' SkillInstances and SgmtInstances have no typed table adapter here. Each gets
                    ' a throwaway adapter whose commands the builder derives from SELECT *, and
                    ' the whole table is saved in one call.
                    Dim skillinstanceAdapter1 As New SqlCeDataAdapter
                    skillinstanceAdapter1.SelectCommand = New SqlCeCommand("Select * FROM SkillInstances", dbConnect)
                    Dim skillinstanceCommandBuilder As New SqlCeCommandBuilder
                    skillinstanceCommandBuilder.DataAdapter = skillinstanceAdapter1
                    skillinstanceAdapter1.Update(NorsaTixDataSet.SkillInstances)
                    ListBox1.Items.Add((NorsaTixDataSet.SkillInstances.Rows.Count).ToString & " SkillInstances")
                Catch exSkillInstances As Exception
                    MessageBox.Show("Skill Instances " & exSkillInstances.ToString)
                End Try

                Try
                    Dim segmentinstanceAdapter1 As New SqlCeDataAdapter
                    segmentinstanceAdapter1.SelectCommand = New SqlCeCommand("Select * FROM SgmtInstances", dbConnect)
                    Dim segmentinstanceCommandBuilder As New SqlCeCommandBuilder
                    segmentinstanceCommandBuilder.DataAdapter = segmentinstanceAdapter1
                    segmentinstanceAdapter1.Update(NorsaTixDataSet.SgmtInstances)
                    ListBox1.Items.Add((NorsaTixDataSet.SgmtInstances.Rows.Count).ToString & " Segment Instances")
                Catch exSegments As Exception
                    MessageBox.Show("Segment Instances " & exSegments.ToString)
                End Try

                ' Saving is skipped when no Notes rows exist, but the count is still listed, so a
                ' "0 Notes" line appears.
                If NorsaTixDataSet.Notes.Rows.Count > 0 Then
                    notesTableAdapter.Update(NorsaTixDataSet.Notes)
                End If
                ListBox1.Items.Add((NorsaTixDataSet.Notes.Rows.Count).ToString & " Notes")
                Cursor.Current = Cursors.Default
                MessageBox.Show("Database conversion complete")
            Finally
                dbConnect.Close()
            End Try

        End If
        ' Directory.Move fails if a destination already exists. Because one Catch covers all four
        ' moves, the first failure stops the remaining moves.
        Try
            If CheckBox2.Checked = True Then
                IO.Directory.Move(dataDrive & "CVDatabase", dataDrive & "Recruitstudio\CVDatabase")
                IO.Directory.Move(dataDrive & "CVSummaries", dataDrive & "Recruitstudio\CVSummaries")
                IO.Directory.Move(dataDrive & "Vacancies", dataDrive & "Recruitstudio\Vacancies")
                IO.Directory.Move(dataDrive & "CandidatesCVs", dataDrive & "Recruitstudio\CandidatesCVs")

            End If
        Catch exms As Exception
            MessageBox.Show("Error moving data folders ")
        End Try

        Try
            ' Windows paths are not case-sensitive, so the lowercase Exists checks match the
            ' capitalised folders created.
            If IO.Directory.Exists(dataDrive & "recruitstudio\templates") = False Then IO.Directory.CreateDirectory(dataDrive & "Recruitstudio\Templates")
            If IO.Directory.Exists(dataDrive & "recruitstudio\templates\emails") = False Then IO.Directory.CreateDirectory(dataDrive & "Recruitstudio\Templates\Emails")
            If IO.Directory.Exists(dataDrive & "recruitstudio\templates\letters") = False Then IO.Directory.CreateDirectory(dataDrive & "Recruitstudio\Templates\Letters")
            If IO.Directory.Exists(dataDrive & "recruitstudio\templates\controlforms") = False Then IO.Directory.CreateDirectory(dataDrive & "Recruitstudio\Templates\ControlForms")
            If IO.Directory.Exists(dataDrive & "recruitstudio\templates\interviews") = False Then IO.Directory.CreateDirectory(dataDrive & "Recruitstudio\Templates\Interviews")
            If IO.Directory.Exists(dataDrive & "recruitstudio\templates\callcentre") = False Then IO.Directory.CreateDirectory(dataDrive & "Recruitstudio\Templates\CallCentre")
        Catch ex As Exception
            MessageBox.Show("Error creating Template folders")
        End Try


    End Sub
#End Region
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The connection is closed here as well because the form can be closed without ever
        ' running the conversion.
        dbConnect.Close()
        Me.Close()

    End Sub
    ''' <summary>
    ''' The progress bar advances before the file check, so it also moves on a failed read. The
    ''' result tells Button1_Click whether to go on.
    ''' </summary>
    Private Function ReadData() As Boolean
        ProgressBar1.PerformStep()
        If IO.File.Exists(Me.TextBox1.Text) = False Then
            MessageBox.Show("Data file not found - Browse for file RSXMLDES")
            Return False
        Else
            Dim xmlProcs As New XMLCrypto
            ' The XMLCrypto helper is keyed with the form's Key and IV before reading. Its Boolean
            ' result is the only failure signal this method checks.
            xmlProcs.SetKey(Key, IV, False)
            Dim result As Boolean = xmlProcs.ReadData(ds, Me.TextBox1.Text)
            If result = False Then
                MessageBox.Show("Error reading data")
                Return False
            Else
                Return True
            End If
        End If

    End Function

#Region "Addresses"
    ''' <summary>
    ''' Pass one copies every source row into the typed table. Pass two saves each typed row on its
    ''' own, so a failing row is reported and skipped while the others are still written.
    ''' </summary>
    Private Sub Addresses()
        ProgressBar1.PerformStep()
        AddressesTableAdapter1.Connection = dbConnect

        Dim dr As DataRow
        Dim drnew As NorsaTixDataSet.AddressesRow
        Dim i As Integer = 0
        For Each dr In ds.Tables("Addresses").Rows
            Try

                drnew = NorsaTixDataSet.Addresses.NewRow
                ' The nulls are cleared before the copy, so columns not set below keep the
                ' defaults, not DBNull.
                ClearNulls(drnew, dr)

                drnew(0) = dr(0)
                drnew.ContactId = StringLimit(dr("ContactId").ToString, 30)
                drnew.Contact = StringLimit(dr("Contact").ToString, 100)
                drnew.LastName = StringLimit(dr("LastName").ToString, 100)
                ' Company, telephone, email and address fields are trimmed before limiting, while
                ' the name and job fields are not.
                drnew.Company = StringLimit(dr("Company").ToString.Trim, 100)
                drnew.JobTitle = StringLimit(dr("JobTitle").ToString, 250)
                drnew.Department = StringLimit(dr("Department").ToString, 50)
                drnew.TelNo = StringLimit(dr("TelNo").ToString.Trim, 25)
                drnew.Email = StringLimit(dr("Email").ToString.Trim, 100)
                ' Every converted address is marked as agreeing to email, whatever the source
                ' held.
                drnew.AgreedToEmail = True
                drnew.Address1 = StringLimit(dr("Address1").ToString.Trim, 100)
                drnew.Address2 = StringLimit(dr("Address2").ToString.Trim, 100)
                drnew.Address3 = StringLimit(dr("Address3").ToString.Trim, 100)
                drnew.Postcode = StringLimit(dr("Postcode").ToString.Trim, 15)
                drnew.Country = StringLimit(dr("Country").ToString.Trim, 40)
                ' The target City column is filled from the source column named Town.
                drnew.City = StringLimit(dr("Town").ToString.Trim, 40)
                drnew.County = StringLimit(dr("County").ToString.Trim, 40)
                ' Lastupdate is left at its default when the source value is null, because
                ' ClearNulls only fills Boolean, String and Int32 columns.
                If dr.IsNull("Lastupdate") = False Then drnew.Lastupdate = dr("Lastupdate")
                drnew.EndEdit()

                NorsaTixDataSet.Addresses.AddAddressesRow(drnew)
                i += 1
            Catch exmess As Exception
                MessageBox.Show("ID = " + drnew(0) + "  " + exmess.ToString)
            End Try
        Next
        Dim addressdr As NorsaTixDataSet.AddressesRow
        For Each addressdr In NorsaTixDataSet.Addresses.Rows

            Try
                AddressesTableAdapter1.Update(addressdr)
            Catch exmess As Exception
                MessageBox.Show("Addresses " + addressdr(0) + "  " + exmess.ToString)
            End Try
        Next
        ListBox1.Items.Add((NorsaTixDataSet.Addresses.Rows.Count).ToString & " Addresses")
    End Sub
    ''' <summary>
    ''' Replaces DBNull with False, "" or 0 in the Boolean, String and Int32 columns of both rows.
    ''' Columns of any other type keep their nulls. The source row is changed in place, so later
    ''' reads of ds see the defaults. For example, a null Int32 column in the source reads as 0
    ''' afterwards.
    ''' </summary>
    Private Sub ClearNulls(ByRef drNew As DataRow, ByRef drOld As DataRow)
        Try
            For Each Column As DataColumn In drNew.Table.Columns
                'if boolean the replace with false -instead of null
                If Column.DataType Is GetType(Boolean) Then
                    If drNew(Column.ColumnName) Is DBNull.Value Then drNew(Column.ColumnName) = False
                End If
                If Column.DataType Is GetType(String) Then
                    If drNew(Column.ColumnName) Is DBNull.Value Then drNew(Column.ColumnName) = ""
                End If
                If Column.DataType Is GetType(Int32) Then
                    If drNew(Column.ColumnName) Is DBNull.Value Then drNew(Column.ColumnName) = 0
                End If

            Next
            ' EndEdit commits the defaults written above. Any error is shown and swallowed, so the
            ' caller carries on with whatever was filled.
            drNew.EndEdit()
            For Each Column As DataColumn In drOld.Table.Columns
                'if boolean the replace with false -instead of null
                If Column.DataType Is GetType(Boolean) Then
                    If drOld(Column.ColumnName) Is DBNull.Value Then drOld(Column.ColumnName) = False
                End If
                If Column.DataType Is GetType(String) Then
                    If drOld(Column.ColumnName) Is DBNull.Value Then drOld(Column.ColumnName) = ""
                End If
                If Column.DataType Is GetType(Int32) Then
                    If drOld(Column.ColumnName) Is DBNull.Value Then drOld(Column.ColumnName) = 0
                End If

            Next
            drOld.EndEdit()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

#End Region

#Region "Attachments"
    ''' <summary>
    ''' Follows the same two-pass pattern as Addresses. It also creates an SMS service record from
    ''' any attachment whose first column is "SMS".
    ''' </summary>
    Private Sub Attachments()
        ProgressBar1.PerformStep()
        AttachmentsTableAdapter1.Connection = dbConnect
        Dim dr As DataRow
        Dim drnew As NorsaTixDataSet.AttachmentsRow
        Dim i As Integer = 0
        For Each dr In ds.Tables("Attachments").Rows
            Try

                drnew = NorsaTixDataSet.Attachments.NewRow
                ClearNulls(drnew, dr)

                ' The Ref and Text columns of an SMS row become the logon name and password of the
                ' new service record.
                If dr(0) = "SMS" Then SMSRecord(dr("Ref").ToString, dr("Text").ToString)
                drnew(0) = dr(0)
                drnew.Id = StringLimit(dr("Id").ToString, 30)
                If dr.IsNull("Type") = False Then drnew.Type = dr("Type")
                drnew.AttachmentType = dr("AttachmentType")
                drnew.Ref = StringLimit(dr("Ref").ToString, 200)
                drnew.Folder = StringLimit(dr("Folder").ToString, 50)
                drnew.Filename = StringLimit(dr("Filename").ToString, 100)
                drnew.Text = StringLimit(dr("Text").ToString, 100)
                ' DateAttached is always set to the conversion day, not taken from the source.
                drnew.DateAttached = Date.Today
                drnew.EndEdit()

                NorsaTixDataSet.Attachments.AddAttachmentsRow(drnew)
            Catch exmess As Exception
                MessageBox.Show("ID = " + drnew(0) + "  " + exmess.ToString)
            End Try
        Next
        Dim Attachmentsdr As NorsaTixDataSet.AttachmentsRow
        For Each Attachmentsdr In NorsaTixDataSet.Attachments.Rows

            Try
                AttachmentsTableAdapter1.Update(Attachmentsdr)
            Catch exmess As Exception
                MessageBox.Show("Attachments " + Attachmentsdr(0) + "  " + exmess.ToString)
            End Try
        Next
        ListBox1.Items.Add((NorsaTixDataSet.Attachments.Rows.Count).ToString & " Attachments")
    End Sub
    ''' <summary>
    ''' Runs during the Attachments pass, before Services() is called. It saves the whole Services
    ''' table, so this row, and any other pending Services rows, are written straight away.
    ''' </summary>
    Private Sub SMSRecord(ByVal username As String, ByVal password As String)
        Try
            Dim dr As NorsaTixDataSet.ServicesRow
            dr = NorsaTixDataSet.Services.NewRow
            ' GetStringKey supplies the new record's key. The remaining values are fixed for every
            ' SMS record.
            dr.ServiceId = GetStringKey()
            dr.ServiceName = "SMS"
            dr.ServiceProvider = "IceTrak"
            dr.LogonName = StringLimit(username, 100)
            dr.ServiceType = 2
            dr.Password = StringLimit(password, 100)
            dr.ConnectionString = StringLimit("com.icetrak.www.IcetrakMessaging", 100)
            NorsaTixDataSet.Services.AddServicesRow(dr)
            ServicesTableAdapter1.Connection = dbConnect
            ServicesTableAdapter1.Update(NorsaTixDataSet.Services)
            ListBox1.Items.Add("SMS Service Record")
        Catch ex As Exception
            MessageBox.Show("SMSRecord " & ex.ToString)
        End Try

    End Sub
#End Region
#Region "BankDetails"
    Private Sub BankDetails()
        ProgressBar1.PerformStep()
        BankDetailsTableAdapter1.Connection = dbConnect
        Dim dr As DataRow
        Dim drnew As NorsaTixDataSet.BankDetailsRow
        Dim i As Integer
        ' Returns at once when the export holds no bank details, so no count line is listed for
        ' this table.
        If ds.Tables("BankDetails").Rows.Count = 0 Then Exit Sub
        Dim bankdr As NorsaTixDataSet.BankDetailsRow
        i = 0
        For Each dr In ds.Tables("BankDetails").Rows
            Try

                drnew = NorsaTixDataSet.BankDetails.NewRow
                ClearNulls(drnew, dr)

                drnew(0) = dr(0)
                drnew.BankName = StringLimit(dr("BankName").ToString, 30)
                drnew.BankAddr1 = StringLimit(dr("BankAddr1").ToString, 30)
                drnew.BankAddr2 = StringLimit(dr("BankAddr2").ToString, 30)
                drnew.BankAddr3 = StringLimit(dr("BankAddr3").ToString, 30)
                drnew.BankPostCode = StringLimit(dr("BankPostcode").ToString, 20)
                drnew.SortCode = StringLimit(dr("Sortcode").ToString, 15)
                drnew.AccountName = StringLimit(dr("AccountNAme").ToString, 30)
                drnew.AccountNo = StringLimit(dr("AccountNo").ToString, 30)
                drnew.RollNo = StringLimit(dr("RollNo").ToString, 30)
                drnew.CISNo = StringLimit(dr("CISNo").ToString, 30)
                drnew.SwiftAddress = StringLimit(dr("SwiftAddress").ToString, 50)
                drnew.EndEdit()
                NorsaTixDataSet.BankDetails.AddBankDetailsRow(drnew)
            Catch exmess As Exception
                MessageBox.Show(exmess.ToString)
            End Try
        Next
        ' Each bank row is saved separately, so a row that fails to save is reported with its key
        ' while the others are still written.
        For Each bankdr In NorsaTixDataSet.BankDetails.Rows

            Try
                BankDetailsTableAdapter1.Update(bankdr)
            Catch exmess As Exception
                MessageBox.Show("BankDetails " + bankdr(0) + "  " + exmess.ToString)
            End Try
        Next
        ListBox1.Items.Add((NorsaTixDataSet.BankDetails.Rows.Count).ToString & " Bank Details")
    End Sub

#End Region
End Class
