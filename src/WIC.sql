-- The WIC database: every table and column that the library's queries read or write.
-- Run on an empty database named WIC.

CREATE TABLE [dbo].[MasterSchedule] (
    [Id] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Cln_ID] UNIQUEIDENTIFIER NOT NULL,
    [HolidayName] VARCHAR(50) NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL,
    [MasterScheduleDt] DATETIMEOFFSET NULL,
    [OpenTime] DATETIMEOFFSET NULL,
    [CloseTime] DATETIMEOFFSET NULL,
    [ClosedReason] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[ScheduleResource] (
    [Resource_Id] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Cln_ID] UNIQUEIDENTIFIER NOT NULL
);

CREATE TABLE [dbo].[MasterScheduleColumn] (
    [MS_Id] UNIQUEIDENTIFIER NOT NULL,
    [SR_ID] UNIQUEIDENTIFIER NOT NULL,
    CONSTRAINT [PK_MasterScheduleColumn] PRIMARY KEY ([MS_Id], [SR_ID]),
    CONSTRAINT [FK_MasterScheduleColumn_MasterSchedule] FOREIGN KEY ([MS_Id]) REFERENCES [dbo].[MasterSchedule] ([Id]),
    CONSTRAINT [FK_MasterScheduleColumn_ScheduleResource] FOREIGN KEY ([SR_ID]) REFERENCES [dbo].[ScheduleResource] ([Resource_Id])
);

CREATE TABLE [dbo].[AppointmentDuration] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Cln_ID] UNIQUEIDENTIFIER NOT NULL
);

CREATE TABLE [dbo].[MasterScheduleUpdateHistory] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Cln_ID] UNIQUEIDENTIFIER NOT NULL
);

CREATE TABLE [dbo].[Appointment] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER NULL,
    [Resource_ID] NVARCHAR(MAX) NULL,
    [Cln_ID] UNIQUEIDENTIFIER NOT NULL,
    [AppointmentTypeCd] CHAR(4) NOT NULL,
    [WICAppointmentTypeCd] CHAR(4) NULL,
    [Subject] VARCHAR(200) NULL,
    [OverBookAllowIn] BIT NOT NULL,
    [WalkInIn] BIT NOT NULL,
    [ExceedProcStandardIn] BIT NOT NULL,
    [ProcStandardReasonCd] CHAR(4) NULL,
    [Note] VARCHAR(MAX) NULL,
    [MaxStudentNr] INT NULL,
    [UpdatedMaxStudentNr] INT NULL,
    [OverBookReason] VARCHAR(60) NULL,
    [AppointmentStatusCd] CHAR(4) NULL,
    [RescheduledReason] VARCHAR(30) NULL,
    [Stfp_ID] UNIQUEIDENTIFIER NULL,
    [Org_ID] UNIQUEIDENTIFIER NULL,
    [NEClass_ID] UNIQUEIDENTIFIER NULL,
    [AutoDialFileDt] DATETIMEOFFSET NULL,
    [AutoDialResult] VARCHAR(10) NULL,
    [AutoDialPhoneNr] VARCHAR(10) NULL,
    [AutoDialResponse] VARCHAR(12) NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL,
    [StartTime] DATETIMEOFFSET NOT NULL,
    [EndTime] DATETIMEOFFSET NOT NULL
);

CREATE TABLE [dbo].[AppointmentParticipant] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [APT_Id] UNIQUEIDENTIFIER NOT NULL,
    [Part_ID] UNIQUEIDENTIFIER NOT NULL,
    [AppointmentTypeCd] CHAR(4) NULL,
    [AppointmentStatusCd] CHAR(4) NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    CONSTRAINT [FK_AppointmentParticipant_Appointment] FOREIGN KEY ([APT_Id]) REFERENCES [dbo].[Appointment] ([ID])
);

CREATE TABLE [dbo].[AppointmentNutritionalCounselingPoint] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [APT_Id] UNIQUEIDENTIFIER NOT NULL,
    [NECP_ID] UNIQUEIDENTIFIER NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    CONSTRAINT [FK_AppointmentNutritionalCounselingPoint_Appointment] FOREIGN KEY ([APT_Id]) REFERENCES [dbo].[Appointment] ([ID])
);

CREATE TABLE [dbo].[CompletedNtrEd] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [APT_Id] UNIQUEIDENTIFIER NOT NULL
);

CREATE TABLE [dbo].[ParticipantCounselingPoint] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [CNE_ID] UNIQUEIDENTIFIER NOT NULL,
    CONSTRAINT [FK_CompletedNtrEd_ParticipantCounselingPoint] FOREIGN KEY ([CNE_ID]) REFERENCES [dbo].[CompletedNtrEd] ([ID])
);

CREATE TABLE [dbo].[SignatureImage] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [APT_Id] UNIQUEIDENTIFIER NOT NULL
);

CREATE TABLE [dbo].[BenefitFamily] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [HomePhoneAreaCd] CHAR(3) NULL,
    [HomePhoneNr] CHAR(7) NULL,
    [DoNotCallIn] BIT NULL,
    [NeedInterpreterIn] BIT NOT NULL,
    [FFFamilyID] INT NOT NULL,
    [SpokenLanguage] VARCHAR(50) NULL,
    [CardNr] DECIMAL(19, 0) NULL,
    [LA_ID] UNIQUEIDENTIFIER NOT NULL
);

CREATE TABLE [dbo].[FamilyMember] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER NOT NULL,
    [FirstName] VARCHAR(30) NOT NULL,
    [MiddleName] VARCHAR(30) NULL,
    [LastName] VARCHAR(30) NOT NULL,
    [LastNameSuffix] VARCHAR(4) NULL,
    [SpecialNeeds] VARCHAR(200) NULL,
    [ProxyIn] BIT NOT NULL,
    [FFMemberID] INT NOT NULL,
    [BirthDt] DATETIME NULL
);

CREATE TABLE [dbo].[Participant] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [FMem_ID] UNIQUEIDENTIFIER NOT NULL,
    [EndorserFMem_ID] UNIQUEIDENTIFIER NULL,
    [FMEligibleIn] BIT NOT NULL,
    [FosterChildIn] BIT NOT NULL,
    [MiscarriageIn] BIT NULL,
    [InvestigatorCd] CHAR(4) NULL
);

CREATE TABLE [dbo].[Application] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER NOT NULL
);

CREATE TABLE [dbo].[Certification] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [App_ID] UNIQUEIDENTIFIER NOT NULL,
    [CertificationEndDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[ParticipantStatus] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [App_ID] UNIQUEIDENTIFIER NOT NULL,
    [WICStatusCd] CHAR(4) NOT NULL,
    [WICStatusDesc] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[ParticipantType] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER NOT NULL,
    [ParticipantTypeCD] CHAR(4) NOT NULL
);

CREATE TABLE [dbo].[BloodWork] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER NOT NULL,
    [CollectionDt] DATETIME NULL
);

CREATE TABLE [dbo].[RiskHeader] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Cert_ID] UNIQUEIDENTIFIER NOT NULL,
    [Part_ID] UNIQUEIDENTIFIER NOT NULL,
    [HighRiskIn] BIT NOT NULL
);

CREATE TABLE [dbo].[SerializedInventoryItemHistory] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER NOT NULL,
    [DueDt] DATETIME NULL
);
