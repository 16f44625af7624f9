-- The new database NorsaTix.sdf: one table for each table that a table adapter or the
-- conversion reads or writes, with the columns, types and lengths of NorsaTixDataSet.

CREATE TABLE [Addresses] (
    [AddressId] nvarchar(30) NOT NULL PRIMARY KEY,
    [ContactId] nvarchar(30),
    [Contact] nvarchar(100),
    [LastName] nvarchar(100),
    [Company] nvarchar(100),
    [Department] nvarchar(50),
    [Address1] nvarchar(100),
    [Address2] nvarchar(100),
    [Address3] nvarchar(100),
    [Postcode] nvarchar(15),
    [County] nvarchar(40),
    [Country] nvarchar(40),
    [TelNo] nvarchar(25),
    [Email] nvarchar(100),
    [JobTitle] nvarchar(250),
    [AgreedToEmail] bit,
    [Lastupdate] datetime,
    [City] nvarchar(40)
);

CREATE TABLE [Attachments] (
    [AttachmentId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Id] nvarchar(30),
    [Type] int,
    [AttachmentType] int,
    [Ref] nvarchar(200),
    [Folder] nvarchar(50),
    [Filename] nvarchar(100),
    [Text] nvarchar(100),
    [DateAttached] datetime
);

CREATE TABLE [BankDetails] (
    [BankDetailsId] nvarchar(30) NOT NULL PRIMARY KEY,
    [BankName] nvarchar(30),
    [BankAddr1] nvarchar(30),
    [BankAddr2] nvarchar(30),
    [BankAddr3] nvarchar(30),
    [BankPostCode] nvarchar(20),
    [SortCode] nvarchar(15),
    [AccountName] nvarchar(30),
    [AccountNo] nvarchar(30),
    [RollNo] nvarchar(30),
    [CISNo] nvarchar(30),
    [SwiftAddress] nvarchar(50),
    [LastUpdate] datetime
);

CREATE TABLE [CandidateRefs] (
    [RefsId] nvarchar(30) NOT NULL PRIMARY KEY,
    [CRBNo] nvarchar(30),
    [CRBSentDate] datetime,
    [CRBIssuedDate] datetime,
    [CRBExpiryDate] datetime,
    [GTCCheckedDate] datetime,
    [L99CheckedDate] datetime,
    [Ref1SentDate] datetime,
    [Ref1ReceivedDate] datetime,
    [Ref1Status] nvarchar(20),
    [Ref2SentDate] datetime,
    [Ref2ReceivedDate] datetime,
    [Ref2Status] nvarchar(20),
    [IDNo] nvarchar(30),
    [WorkPermitRef] nvarchar(30),
    [WorkPermitExpires] datetime,
    [WorkPermitRequired] bit,
    [PassportNo] nvarchar(30),
    [LastUpdate] datetime
);

CREATE TABLE [Candidates] (
    [ContactId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Descriptor] int,
    [DoB] datetime,
    [NINumber] nvarchar(25),
    [Nationality] nvarchar(50),
    [WorkPermitRequired] bit,
    [Availability] datetime,
    [DriveLicence] bit,
    [CanRelocate] bit,
    [RefsChecked] bit,
    [Placed] bit,
    [PermanentJob] nvarchar(25),
    [FullTimeJob] nvarchar(25),
    [SubLocation] nvarchar(50),
    [PositionWanted] nvarchar(250),
    [SectorWanted] nvarchar(50),
    [SalaryWanted] int,
    [JobType] nvarchar(25),
    [CurrentSalary] int,
    [ReasonDeclined] nvarchar(250),
    [StartDate] datetime,
    [StartingSalary] nvarchar(25),
    [SegmentWanted] nvarchar(50),
    [HasCSCS] bit,
    [CSCSNo] nvarchar(30),
    [HasWorkPermit] bit,
    [PayRollNo] nvarchar(25),
    [RejectedKQ] bit,
    [RejectedComp] bit,
    [InvitedToAC] bit,
    [Benefits] nvarchar(300),
    [IsContractor] bit,
    [LocationWanted] nvarchar(100),
    [Currency1] nvarchar(20),
    [Currency2] nvarchar(20),
    [Currency3] nvarchar(20),
    [Nationality2] nvarchar(100),
    [NoticePeriod] nvarchar(30),
    [Lastupdate] datetime
);

CREATE TABLE [CandidatesList2] (
    [ShortListId] nvarchar(30) NOT NULL PRIMARY KEY,
    [JobNumber] nvarchar(30),
    [ContactId] nvarchar(30),
    [DisplayName] nvarchar(100),
    [Interested] bit,
    [NotInterested] bit,
    [CVReceived] bit,
    [CVRevised] bit,
    [CVSent] bit,
    [DateCVSent] datetime,
    [ToBeArranged] bit,
    [Interview1] datetime,
    [Interviewer] nvarchar(30),
    [InterviewNumber] nvarchar(10),
    [Rejected] bit,
    [Offered] bit,
    [Accepted] bit,
    [Notes] nvarchar(1000),
    [LastUpdate] datetime,
    [UserName] nvarchar(30),
    [Withdrawn] bit,
    [StartDate] datetime,
    [ContactSource] nvarchar(50),
    [RejectedOffer] bit,
    [UserId] nvarchar(30),
    [ClientId] nvarchar(30),
    [RegDate] datetime,
    [Position] nvarchar(200),
    [ClientName] nvarchar(100),
    [Company] nvarchar(100),
    [CompanyId] nvarchar(30)
);

CREATE TABLE [Certifications] (
    [CertificationId] nvarchar(30) NOT NULL PRIMARY KEY,
    [CertificateId] nvarchar(30),
    [ContactId] nvarchar(30),
    [Issuer] nvarchar(200),
    [IssuerReference] nvarchar(100),
    [CertificateReference] nvarchar(100),
    [AppliedForDate] datetime,
    [IssueDate] datetime,
    [ExpiryDate] datetime,
    [ValidFromDate] datetime,
    [CheckedDate] datetime,
    [Notes] nvarchar(500),
    [RegDate] datetime,
    [Lastupdate] datetime
);

CREATE TABLE [ClientTerms] (
    [ContactId] nvarchar(30) NOT NULL PRIMARY KEY,
    [DateAgreed] datetime,
    [Fee] nvarchar(25),
    [PaymentTerms] int,
    [ReviewDate] datetime,
    [RebatePeriod] nvarchar(30),
    [Notes] nvarchar(250),
    [Lastupdate] datetime
);

CREATE TABLE [Companies] (
    [CompanyId] nvarchar(30) NOT NULL PRIMARY KEY,
    [CompanyName] nvarchar(100),
    [Description] nvarchar(4000),
    [WebSite] nvarchar(100),
    [TelNo] nvarchar(30),
    [Sector] nvarchar(50),
    [CompanySkills] nvarchar(100),
    [CompanyLog] nvarchar(25),
    [UserId] nvarchar(30),
    [Owner] nvarchar(30),
    [RegDate] datetime,
    [Lastupdate] datetime,
    [Postcode] nvarchar(15),
    [HotList] nvarchar(100),
    [MoreOnFile] bit,
    [CompanyRegNo] nvarchar(25),
    [VATNo] nvarchar(25),
    [AccountsContact] nvarchar(50),
    [AccountsId] nvarchar(30),
    [GridEast] int,
    [GridNorth] int,
    [Longitude] float,
    [Latitude] float,
    [Location] nvarchar(50),
    [Segment] nvarchar(50),
    [HasSkills] bit,
    [DateNextCall] datetime,
    [Distance] int,
    [HeadCount] int,
    [ParentCompany] nvarchar(200),
    [TermsAgreed] bit
);

CREATE TABLE [Contacts] (
    [ContactId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Descriptor] int,
    [LastUpdate] datetime,
    [UserName] nvarchar(30),
    [UserId] nvarchar(30),
    [FirstName] nvarchar(50),
    [LastName] nvarchar(100),
    [DisplayName] nvarchar(100),
    [Type] nvarchar(30),
    [Title] nvarchar(10),
    [JobTitle] nvarchar(250),
    [Company] nvarchar(100),
    [CompanyId] nvarchar(30),
    [Department] nvarchar(50),
    [Sector] nvarchar(50),
    [RegDate] datetime,
    [Email] nvarchar(100),
    [EMail2] nvarchar(100),
    [AgreedToEmail] bit,
    [AgreedTerms] bit,
    [DirectTel] nvarchar(50),
    [WorkTel] nvarchar(50),
    [MobileTel] nvarchar(50),
    [HomeTel] nvarchar(50),
    [Fax] nvarchar(25),
    [WebSite] nvarchar(100),
    [Address1] nvarchar(100),
    [Address2] nvarchar(100),
    [Address3] nvarchar(100),
    [City] nvarchar(50),
    [County] nvarchar(25),
    [Country] nvarchar(25),
    [Comments] ntext,
    [ContactStatus] nvarchar(25),
    [ContactSource] nvarchar(100),
    [KeySkill] nvarchar(100),
    [Source] nvarchar(100),
    [Check1] bit,
    [Check2] bit,
    [Location] nvarchar(50),
    [PrimarySkills] ntext,
    [HotList] nvarchar(50),
    [AltContact] nvarchar(100),
    [AltContactId] nvarchar(30),
    [MoreOnFIle] bit,
    [GridEast] int,
    [GridNorth] int,
    [Longitude] float,
    [Latitude] float,
    [PostCode] nvarchar(25),
    [LastReviewDate] datetime,
    [DateEmailed] datetime,
    [Segment] nvarchar(50),
    [CandidateRef] int,
    [ImportKey] ntext,
    [LastMailShot] datetime,
    [HasSkills] bit,
    [Distance] int,
    [Newsletter] bit,
    [HasCertifications] bit
);

CREATE TABLE [Contracts2] (
    [ContractId] nvarchar(30) NOT NULL PRIMARY KEY,
    [CompanyName] nvarchar(100),
    [CompanyId] nvarchar(30),
    [ClientId] nvarchar(30),
    [DisplayName] nvarchar(100),
    [StartDate] datetime,
    [EndDate] datetime,
    [PurchaseRef] nvarchar(100),
    [Location] nvarchar(50),
    [Username] nvarchar(30),
    [UserId] nvarchar(30),
    [Payplan] int,
    [StandardHours] money,
    [Status] nvarchar(20),
    [Notes] nvarchar(1000),
    [Description] nvarchar(100),
    [Lastupdate] datetime,
    [ReportTo] nvarchar(50),
    [InvoicesTo] nvarchar(50),
    [Sector] nvarchar(50),
    [Segment] nvarchar(50),
    [SiteName] nvarchar(30),
    [ClientAccount] nvarchar(30),
    [SiteReference] nvarchar(30),
    [CurrentWeekEnd] datetime
);

CREATE TABLE [Desktop] (
    [DesktopId] nvarchar(30) NOT NULL PRIMARY KEY,
    [UserName] nvarchar(30),
    [DeskTopType] int,
    [Ref] nvarchar(500),
    [Folder] nvarchar(50),
    [Filename] nvarchar(50),
    [Text] nvarchar(300),
    [XCoord] int,
    [YCoord] int,
    [UserId] nvarchar(30)
);

CREATE TABLE [DiaryTable] (
    [DiaryItemId] nvarchar(30) NOT NULL PRIMARY KEY,
    [ItemDate] datetime,
    [Time] nvarchar(10),
    [Subject] nvarchar(500),
    [Text] nvarchar(1000),
    [Type] int,
    [TaskCompleted] bit,
    [ContactId] nvarchar(30),
    [UserId] nvarchar(30),
    [Username] nvarchar(100),
    [Reminder] datetime,
    [Icon] int
);

CREATE TABLE [HotLists] (
    [HotListId] nvarchar(30) NOT NULL PRIMARY KEY,
    [ObjectId] nvarchar(30),
    [Username] nvarchar(30),
    [UserId] nvarchar(30),
    [Type] int,
    [HotListName] nvarchar(50)
);

CREATE TABLE [Interviews] (
    [InterviewId] nvarchar(30) NOT NULL PRIMARY KEY,
    [VacancyId] nvarchar(30),
    [CandidateId] nvarchar(30),
    [ClientId] nvarchar(30),
    [Job] nvarchar(100),
    [Company] nvarchar(100),
    [InterviewDate] datetime,
    [Username] nvarchar(30),
    [Notified] bit,
    [CandidateStatusRecord] nvarchar(30),
    [CandidateName] nvarchar(100),
    [ClientName] nvarchar(100),
    [InterviewNo] int,
    [Address1] nvarchar(100),
    [Address2] nvarchar(50),
    [Address3] nvarchar(50),
    [Interviewer] nvarchar(50),
    [Status] nvarchar(20),
    [Notes] nvarchar(2500),
    [MapRef] nvarchar(100),
    [Station] nvarchar(50),
    [Telephone] nvarchar(25),
    [UserId] nvarchar(30),
    [RegDate] datetime,
    [City] nvarchar(50),
    [Postcode] nvarchar(25),
    [Lastupdate] datetime
);

CREATE TABLE [JobTitles] (
    [JobTitleId] nvarchar(30) NOT NULL PRIMARY KEY,
    [JobTitle] nvarchar(250),
    [SectorId] nvarchar(30)
);

CREATE TABLE [Locations] (
    [LocationId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Location] nvarchar(50)
);

CREATE TABLE [LogData] (
    [LogDataId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Text] nvarchar(3500),
    [SeqNo] int
);

CREATE TABLE [LogDataIndex] (
    [LogDataIndexId] nvarchar(30) NOT NULL PRIMARY KEY,
    [LogItemId] nvarchar(30),
    [LogDataId] nvarchar(30)
);

CREATE TABLE [LogItems] (
    [LogItemId] nvarchar(30) NOT NULL PRIMARY KEY,
    [ItemId] nvarchar(30),
    [LogDate] datetime,
    [Subject] nvarchar(500),
    [Type] int,
    [ShortUser] nvarchar(25),
    [Icon] int,
    [HasLogData] bit,
    [UserId] nvarchar(30),
    [Tag] int
);

CREATE TABLE [LogNotes2] (
    [LogNoteId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Note] nvarchar(1000),
    [NoteType] int
);

CREATE TABLE [Notes] (
    [NotesId] nvarchar(30) NOT NULL PRIMARY KEY,
    [ContactId] nvarchar(30),
    [SeqNo] int,
    [Text] nvarchar(4000)
);

CREATE TABLE [OperativesTime] (
    [Id] nvarchar(30) NOT NULL PRIMARY KEY,
    [ContractId] nvarchar(30),
    [OperativeId] nvarchar(30),
    [JobTitle] nvarchar(250),
    [WeekEnding] datetime,
    [Notes] nvarchar(1000),
    [Mon] bit,
    [Tue] bit,
    [Wed] bit,
    [Thu] bit,
    [Fri] bit,
    [Sat] bit,
    [Sun] bit,
    [PayrollNo] nvarchar(25),
    [PAYE] nvarchar(25),
    [MobileTel] nvarchar(25),
    [BasicPay] money,
    [BasicCharge] money,
    [BasicHours] money,
    [OT1Pay] money,
    [OT1Charge] money,
    [OT1Hours] money,
    [OT2Pay] money,
    [OT2Charge] money,
    [OT2Hours] money,
    [OT3Pay] money,
    [OT3Charge] money,
    [OT3Hours] money,
    [TimeSheetNo] nvarchar(25),
    [SiteName] nvarchar(25),
    [Lastupdate] datetime,
    [DayPremium] money,
    [OperativeName] nvarchar(30),
    [PayRollNotes] nvarchar(100),
    [EndDate] datetime,
    [HoursOfWork] nvarchar(30),
    [PaymentMade] bit
);

CREATE TABLE [Placements] (
    [PlacementId] nvarchar(30) NOT NULL PRIMARY KEY,
    [CandFirstName] nvarchar(50),
    [CandLastName] nvarchar(100),
    [DisplayName] nvarchar(100),
    [ContactId] nvarchar(30),
    [ClientName] nvarchar(100),
    [ClientId] nvarchar(30),
    [Username] nvarchar(30),
    [VacancyId] nvarchar(30),
    [Position] nvarchar(250),
    [Company] nvarchar(100),
    [WorkAddress1] nvarchar(50),
    [WorkAddress2] nvarchar(50),
    [WorkAddress3] nvarchar(50),
    [City] nvarchar(30),
    [Postcode] nvarchar(25),
    [WorkTel] nvarchar(25),
    [StartDate] datetime,
    [Fee] nvarchar(30),
    [Salary] nvarchar(30),
    [Benefits] nvarchar(100),
    [PurchaseOrder] nvarchar(30),
    [InvoiceDate] datetime,
    [InvoiceAmount] nvarchar(30),
    [RebatePeriod] nvarchar(25),
    [JobType] nvarchar(25),
    [Notes] nvarchar(1000),
    [DatePlaced] datetime,
    [PaymentTerms] int,
    [Currency1] nvarchar(30),
    [Currency2] nvarchar(30),
    [Lastupdate] datetime
);

CREATE TABLE [Sectors] (
    [SectorId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Sector] nvarchar(50)
);

CREATE TABLE [Segments] (
    [SegmentId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Segment] nvarchar(50),
    [SectorId] nvarchar(30)
);

CREATE TABLE [Services] (
    [ServiceId] nvarchar(30) NOT NULL PRIMARY KEY,
    [ServiceName] nvarchar(100),
    [ServiceType] int,
    [ServiceProvider] nvarchar(100),
    [ConnectionString] nvarchar(100),
    [LogonName] nvarchar(100),
    [Password] nvarchar(100),
    [AuthorisationCode] nvarchar(100),
    [SiteCode] nvarchar(100),
    [ExpiryDate] datetime,
    [Status] nvarchar(30),
    [UsersLicenced] int,
    [Version] nvarchar(30),
    [Description] nvarchar(100),
    [BackupTime] datetime,
    [LastBackup] datetime
);

CREATE TABLE [Settings] (
    [SettingsId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Id] int,
    [UserName] nvarchar(30),
    [StrValue1] nvarchar(100),
    [StrValue2] nvarchar(100),
    [BoolValue1] bit,
    [IntValue1] int,
    [SettingDate] datetime,
    [UserId] nvarchar(30)
);

CREATE TABLE [SgmtInstances] (
    [SgmtInstId] nvarchar(30) NOT NULL PRIMARY KEY,
    [ObjectId] nvarchar(30),
    [SegmentId] nvarchar(30)
);

CREATE TABLE [SkillInstances] (
    [SkillInstId] nvarchar(30) NOT NULL PRIMARY KEY,
    [ObjectId] nvarchar(30),
    [SkillId] nvarchar(30),
    [HitsCount] int
);

CREATE TABLE [Skills] (
    [SkillId] nvarchar(30) NOT NULL PRIMARY KEY,
    [Skill] nvarchar(50),
    [SkillType] int,
    [SectorId] nvarchar(30),
    [BackColour] int
);

CREATE TABLE [SMSTexts] (
    [SMSTextId] nvarchar(30) NOT NULL PRIMARY KEY,
    [KeyWord] nvarchar(50),
    [UserName] nvarchar(30),
    [Text] nvarchar(170),
    [UserId] nvarchar(30)
);

CREATE TABLE [Status] (
    [StatusId] nvarchar(30) NOT NULL PRIMARY KEY,
    [StatusType] int,
    [StatusValue] nvarchar(30),
    [BackColour] int
);

CREATE TABLE [Types] (
    [TypeId] nvarchar(30) NOT NULL PRIMARY KEY,
    [TypeIdentifier] int,
    [TypeValue] nvarchar(25)
);

CREATE TABLE [Users] (
    [UserId] nvarchar(30) NOT NULL PRIMARY KEY,
    [UserName] nvarchar(100),
    [Password] nvarchar(30),
    [ShortUser] nvarchar(25),
    [BackColour] int,
    [ForeColour] int,
    [Email] nvarchar(150),
    [UIStyle] nvarchar(50),
    [SiteName] nvarchar(50),
    [Entered] datetime,
    [AllowDelete] bit,
    [AllowExport] bit,
    [AllowMenuAccess] bit,
    [SalesCallsTarget] int,
    [Manager] nvarchar(100),
    [DefaultSector] nvarchar(50),
    [DefaultSegment] nvarchar(50),
    [Lastupdate] datetime,
    [AllowBulkEmail] bit,
    [TeamId] nvarchar(30)
);

CREATE TABLE [Vacancies] (
    [JobNumber] nvarchar(30) NOT NULL PRIMARY KEY,
    [ContactId] nvarchar(30),
    [Status] int,
    [UserName] nvarchar(30),
    [DisplayName] nvarchar(100),
    [JobStatus] nvarchar(25),
    [JobTitle] nvarchar(250),
    [Sector] nvarchar(50),
    [Company] nvarchar(100),
    [Location] nvarchar(50),
    [RegDate] datetime,
    [VacancyType] nvarchar(25),
    [VacancyDetails] nvarchar(4000),
    [KeySkills] nvarchar(500),
    [PermanentJob] nvarchar(25),
    [LastUpdate] datetime,
    [PermTemp] bit,
    [FullPart] bit,
    [VacanciesCount] nvarchar(10),
    [Salary] int,
    [Salary1] int,
    [Benefits] nvarchar(200),
    [StartDate] datetime,
    [EndDate] datetime,
    [FullTimeJob] nvarchar(25),
    [Fee] nvarchar(25),
    [JCRef] nvarchar(25),
    [JCManager] nvarchar(25),
    [JCTel] nvarchar(25),
    [VacancyId] int,
    [ReportTo] nvarchar(25),
    [Site] nvarchar(25),
    [HoursofWork] nvarchar(25),
    [Department] nvarchar(25),
    [MoreOnFile] bit,
    [GridEast] int,
    [GridNorth] int,
    [Longitude] float,
    [Latitude] float,
    [Segment] nvarchar(50),
    [TargetCVs] int,
    [Postcode] nvarchar(25),
    [PaymentTerms] int,
    [RebatePeriod] nvarchar(30),
    [UserId] nvarchar(30),
    [HasSkills] bit,
    [Distance] int,
    [UserReference] nvarchar(50),
    [Currency1] nvarchar(20),
    [Currency2] nvarchar(20),
    [CompanyId] nvarchar(30)
);

CREATE TABLE [WebVacancies] (
    [WebVacId] nvarchar(30) NOT NULL PRIMARY KEY,
    [JobNumber] nvarchar(30),
    [Company] nvarchar(50),
    [DatePosted] datetime,
    [ExpiryDate] datetime,
    [Username] nvarchar(50),
    [Consultant] nvarchar(50),
    [ShowVacancy] bit,
    [VacancyText] nvarchar(2500),
    [Comments] nvarchar(500),
    [TelForContact] nvarchar(25),
    [Email] nvarchar(50),
    [JobTitle] nvarchar(250),
    [Sector] nvarchar(100),
    [JobType] nvarchar(25),
    [Location] nvarchar(30),
    [Salary] int,
    [Salary1] int,
    [Segment] nvarchar(50)
);
