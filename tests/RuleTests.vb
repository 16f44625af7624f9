' The rules that the conversion rests on.
Public Class RuleTests

    ''' <summary>
    ''' Returns the first column of each result row as text, in query order, so the tests can
    ''' compare whole result sets with Assert.Equal.
    ''' </summary>
    Private Shared Function Column(ByVal sql As String, Optional ByVal file As String = Install.Database) As String()
        Return Install.Query(sql, file).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray
    End Function

    <Theory, InlineData(DialogResult.Yes), InlineData(DialogResult.No)>
    Public Sub AnExistingDatabaseIsDeletedOnYesAndRenamedOnNo(ByVal answer As DialogResult)
        Using install As New Install
            install.AddRow("Locations", "Location", "York")
            ' Copying the freshly installed database to the target means a database already exists
            ' when conversion starts; its Leeds row marks the old file.
            File.Copy("C:\program files\EVRORO\SylaVia\NorsaTix.sdf", Install.Database)
            Install.Execute("INSERT INTO Locations (LocationId, Location) VALUES ('old', 'Leeds')")
            ' The prompt about the existing file gets the theory's answer, and every other message
            ' box gets OK.
            Dim messages = install.Convert(Function(text) If(text.StartsWith("Database file already exists"), answer, DialogResult.OK))

            ' Either way the target holds only the data file's York, so the old database does not
            ' stay under the target name.
            Assert.Equal({"York"}, Column("SELECT Location FROM Locations"))
            Dim renamed = Directory.GetFiles(".", "C:\recruitstudio\NorsaTix_*.sdf")
            If answer = DialogResult.Yes Then
                Assert.Empty(renamed)
            Else
                ' On No the old file survives under a NorsaTix_ name still holding Leeds, and the
                ' messages name that file; on Yes no such file is left.
                Assert.Equal({"Leeds"}, Column("SELECT Location FROM Locations", renamed.Single))
                Assert.Contains("Database file re-named to: " & Path.GetFileName(renamed.Single), messages)
            End If
        End Using
    End Sub

    ' Contacts' Comments and Companies' Description keep 3500 characters; the rest goes into Notes
    ' blocks of 4000, an exact fit giving no empty block.
    <Fact>
    Public Sub LongTextIsSplitIntoNotes()
        Using install As New Install
            install.AddRow("Contacts", "ContactId", "c", "Comments", New String("x"c, 7500))
            install.AddRow("Companies", "CompanyId", "m", "Description", New String("x"c, 7510))
            install.Convert()

            ' Worked numbers: 7500 - 3500 leaves 4000, exactly one block c0, and 7510 - 3500
            ' leaves 4010, a full block m0 plus 10 in m1; SeqNo counts from 0, and company notes
            ' are keyed by CompanyId in the ContactId column.
            Assert.Equal({"c0:4000", "m0:4000", "m1:10"}, Column("SELECT ContactId || SeqNo || ':' || length(Text) FROM Notes ORDER BY ContactId, SeqNo"))
            Assert.Equal({"3500"}, Column("SELECT length(Comments) FROM Contacts"))
            Assert.Equal({"3500"}, Column("SELECT length(Description) FROM Companies"))
        End Using
    End Sub

    ' Skill lists become Skills rows, one for each name as stored (trimmed, at most 50 characters),
    ' and a SkillInstances row for each entry.
    <Fact>
    Public Sub SkillsAreStoredOnceAndLinkedByInstances()
        Using install As New Install
            Dim longSkill As String = New String("s"c, 60)
            install.AddRow("KeySkills", "KeySkill", "C#")
            install.AddRow("KeySkills", "KeySkill", longSkill)
            install.AddRow("PrimarySkills", "PrimarySkill", "SQL")
            ' Java is in neither lookup table but appears in both lists, the 60-character skill
            ' must be cut to 50, and the doubled comma leaves an empty entry.
            install.AddRow("Contacts", "ContactId", "c", "KeySkill", "C#, Java, " & longSkill, "PrimarySkills", "SQL,, Java")
            install.Convert()

            Dim stored As String = longSkill.Substring(0, 50)
            ' Java is stored once, the empty entry adds nothing, and the spaces after each comma
            ' are gone.
            Assert.Equal({"C#", "Java", "SQL", stored}, Column("SELECT Skill FROM Skills ORDER BY Skill"))
            ' Instances keep one row per list entry, so Java appears twice for contact c.
            Assert.Equal({"C#", "Java", "Java", "SQL", stored}, Column("SELECT s.Skill FROM SkillInstances i JOIN Skills s ON s.SkillId = i.SkillId WHERE i.ObjectId = 'c' ORDER BY s.Skill"))
            ' A 1 is rewritten as True so the check passes however the database renders the flag,
            ' and both skill list columns come back empty after conversion.
            Assert.Equal({"True:::"}, Column("SELECT HasSkills || ':' || KeySkill || ':' || PrimarySkills || ':' FROM Contacts").Select(Function(s) s.Replace("1:", "True:")))
        End Using
    End Sub

    <Fact>
    Public Sub SectorsLoseTheirITPrefixAndTheCommonSectorTakesJobTitlesAndSkills()
        Using install As New Install
            ' IT Support should lose its prefix, while Retail keeps its name and a Common sector
            ' is added beside them.
            install.AddRow("Sectors", "Sector", "IT Support")
            install.AddRow("Sectors", "Sector", "Retail")
            install.AddRow("Position", "Position", "Developer")
            install.AddRow("KeySkills", "KeySkill", "C#")
            install.Convert()

            ' Position rows become JobTitles and KeySkills rows become Skills, each tied to the
            ' single Common sector.
            Assert.Equal({"Common", "Retail", "Support"}, Column("SELECT Sector FROM Sectors ORDER BY Sector"))
            Dim common As String = Column("SELECT SectorId FROM Sectors WHERE Sector = 'Common'").Single
            Assert.Equal({common}, Column("SELECT SectorId FROM JobTitles"))
            Assert.Equal({common}, Column("SELECT SectorId FROM Skills"))
        End Using
        Using install As New Install
            ' With no Sectors rows in the data file, Common is still created and the skill still
            ' links to it.
            install.AddRow("KeySkills", "KeySkill", "C#")
            install.Convert()
            Assert.Equal(Column("SELECT SectorId FROM Sectors WHERE Sector = 'Common'"), Column("SELECT SectorId FROM Skills"))
        End Using
    End Sub

    ' Every user gets an Id 28 setting; Admin gets Id 1 and 25 only when no such row exists.
    <Fact>
    Public Sub SettingsAddCommonRowsForEveryUserAndAdminRowsWhenMissing()
        Using install As New Install
            install.AddRow("Users", "UserName", "ann")
            install.AddRow("Users", "UserName", "bob")
            ' ann already has an Id 1 row, and that keeps Admin from getting Id 1, since the check
            ' is on Id alone; no row has Id 25, so Admin gets it, and both users get Id 28.
            install.AddRow("Settings", "Id", 1, "User", "ann")
            install.Convert()

            Assert.Equal({"1:ann", "25:Admin", "28:ann", "28:bob"}, Column("SELECT Id || ':' || UserName FROM Settings ORDER BY Id, UserName"))
            ' Both sides are ordered by name, so each Id 28 row must carry the UserId of the user
            ' it was made for.
            Assert.Equal(Column("SELECT UserId FROM Users ORDER BY UserName"), Column("SELECT UserId FROM Settings WHERE Id = 28 ORDER BY UserName"))
        End Using
    End Sub

    <Fact>
    Public Sub ServicesAreAddedOnceThenUpdatedAndAnSMSAttachmentAddsItsService()
        Using install As New Install
            ' ClientAccess gives the Recruit Studio service (type 0) its site, code and licence
            ' count, and an attachment indexed SMS adds a type 2 SMS service whose logon and
            ' password come from Ref and Text.
            install.AddRow("ClientAccess", "Site", 7, "Code", "AB", "PCLimit", 5, "ExpiryDate", #3/4/2030#)
            install.AddRow("Attachments", "Index", "SMS", "Ref", "smsuser", "Text", "smspass")
            install.Convert()
            Assert.Equal({"0:Recruit Studio:7:AB:5", "2:SMS:::"}, Column("SELECT ServiceType || ':' || ServiceName || ':' || ifnull(SiteCode, '') || ':' || ifnull(AuthorisationCode, '') || ':' || ifnull(UsersLicenced, '') FROM Services ORDER BY ServiceType"))
            Assert.Equal({"smsuser:smspass"}, Column("SELECT LogonName || ':' || Password FROM Services WHERE ServiceType = 2"))
        End Using
        Using install As New Install
            install.AddRow("ClientAccess", "Site", 8, "Code", "CD", "PCLimit", 9, "ExpiryDate", #3/4/2031#)
            ' A type 0 service already in the installed database, which the converted database
            ' starts from, is updated in place: it keeps ServiceId s and takes the new site, code,
            ' licence count and expiry date.
            Install.Execute("INSERT INTO Services (ServiceId, ServiceName, ServiceType, SiteCode) VALUES ('s', 'Recruit Studio', 0, '1')", "C:\program files\EVRORO\SylaVia\NorsaTix.sdf")
            install.Convert()
            Assert.Equal({"s:8:CD:9"}, Column("SELECT ServiceId || ':' || SiteCode || ':' || AuthorisationCode || ':' || UsersLicenced FROM Services"))
            Assert.Equal(#3/4/2031#, Install.Query("SELECT ExpiryDate FROM Services").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub LocationsAlreadyInTheDatabaseAreNotAddedAgain()
        Using install As New Install
            ' Leeds is put into the installed database beforehand, and the two 60-character names
            ' both cut to the same 50 characters.
            Install.Execute("INSERT INTO Locations (LocationId, Location) VALUES ('old', 'Leeds')", "C:\program files\EVRORO\SylaVia\NorsaTix.sdf")
            install.AddRow("Locations", "Location", "Leeds")
            install.AddRow("Locations", "Location", "York")
            install.AddRow("Locations", "Location", New String("y"c, 60))
            install.AddRow("Locations", "Location", New String("y"c, 60))
            install.Convert()
            Assert.Equal({"Leeds", "York", New String("y"c, 50)}, Column("SELECT Location FROM Locations ORDER BY Location"))
            ' Only York and one cut name are new, hence 2 Locations in the form's list.
            Assert.Contains("2 Locations", install.Form.ListBox1.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub ConvertedRowsTakeTheUserIdOfTheirUserName()
        Using install As New Install
            install.AddRow("Users", "UserName", "ann")
            install.AddRow("Users", "UserName", "bob")
            ' Contacts and Vacancies name their user in UserName, while SMSTexts and DiaryTable
            ' use User; ann is added first, so taking any other user's Id would fail the check.
            install.AddRow("Contacts", "UserName", "bob")
            install.AddRow("Vacancies", "UserName", "bob")
            install.AddRow("SMSTexts", "User", "bob")
            install.AddRow("DiaryTable", "User", "bob")
            install.Convert()
            Dim bob As String = Column("SELECT UserId FROM Users WHERE UserName = 'bob'").Single
            For Each table In {"Contacts", "Vacancies", "SMSTexts", "DiaryTable"}
                Assert.Equal({bob}, Column("SELECT UserId FROM " & table))
            Next
        End Using
    End Sub
End Class
