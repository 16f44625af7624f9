''' <summary>
''' Runs the whole conversion through the Install helper and checks the results in the new database.
''' The first test gives every old table one row, then counts rows per new table, samples two copied
''' columns, and checks the ListBox1 report and that Button1 ends disabled. The second points
''' TextBox1 at a file that does not exist. It checks that the run stops with one message, leaves
''' Button1 enabled and creates no database.
''' </summary>
Public Class ConversionTests

    ' One row in every old table that a table routine reads.
    Private Shared Sub FillEveryTable(ByVal install As Install)
        For Each table As String In {"Users", "Sectors", "KeySkills", "PrimarySkills", "Addresses", "Attachments", "BankDetails",
                "References", "Contacts", "CandidatesList2", "Companies", "Contracts2", "DeskTop", "DiaryTable", "Interviews",
                "Locations", "LogItems2", "LogNotes2", "OperativesTime", "Position", "ClientAccess", "Settings", "SMSTexts",
                "ClientStatus", "CandidateStatus", "VacancyStatus", "ContactType", "VacancyType", "SourceType", "JobType", "Vacancies"}
            install.AddRow(table)
        Next
        install.Data.Contacts(0).Descriptor = 2
    End Sub

    <Fact>
    Public Sub ConvertDatabaseWritesEveryTableIntoTheNewDatabase()
        Using install As New Install
            FillEveryTable(install)
            Dim messages = install.Convert()

            Assert.Equal({"Database conversion complete"}, messages)
            For Each t In {"Users", "Addresses", "Attachments", "BankDetails", "CandidateRefs", "Candidates", "CandidatesList2",
                    "Companies", "Contacts", "Contracts2", "Desktop", "DiaryTable", "Interviews", "Locations", "LogItems", "LogData",
                    "LogDataIndex", "LogNotes2", "OperativesTime", "JobTitles", "Services", "SMSTexts", "Vacancies"}
                ' The table name is passed as the message, so a failure says which table held the
                ' wrong count.
                Assert.True(1 = Install.Query("SELECT * FROM " & t).Rows.Count, t)
            Next
            Assert.Equal(2, Install.Query("SELECT * FROM Sectors").Rows.Count)
            Assert.Equal(3, Install.Query("SELECT * FROM Status").Rows.Count)
            ' The count is four because Types takes one row from each of the four old type tables.
            Assert.Equal(4, Install.Query("SELECT * FROM Types").Rows.Count)
            Assert.Equal(4, Install.Query("SELECT * FROM SkillInstances").Rows.Count)
            Assert.Equal("SubLocation0", Install.Query("SELECT SubLocation FROM Candidates").Rows(0)(0))
            Assert.Equal("PayRollNotes0", Install.Query("SELECT PayRollNotes FROM OperativesTime").Rows(0)(0))
            Assert.Contains("1 Contacts", install.Form.ListBox1.Items.Cast(Of String))
            Assert.False(install.Form.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingDataFileIsReportedAndLeavesStartEnabled()
        Using install As New Install
            install.Show()
            install.Form.TextBox1.Text = "C:\Recruitstudio\none.dat"
            Using dialogs As New Dialogs
                install.Form.Button1.PerformClick()
                Assert.Equal("Data file not found - Browse for file RSXMLDES", dialogs.Messages.First)
            End Using
            Assert.True(install.Form.Button1.Enabled)
            Assert.False(File.Exists(Install.Database))
        End Using
    End Sub
End Class
