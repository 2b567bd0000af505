-- The OPD database: the tables that the program's TableAdapters and Permission read and write.
-- Pview and APview stand for the clinic's registration views, which belong to the full system.
CREATE TABLE [dbo].[ALasertrate] (
    [LaserID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AdmitID] INT NOT NULL,
    [Edate] SMALLDATETIME NOT NULL,
    [Eye] NVARCHAR(50) NOT NULL,
    [Vision] NVARCHAR(50) NULL,
    [Sitingno] NVARCHAR(50) NULL,
    [AreaTrat] NVARCHAR(50) NULL,
    [NBurns] NVARCHAR(50) NULL,
    [Power] NVARCHAR(50) NULL,
    [Exptime] NVARCHAR(50) NULL,
    [Spotsize] NVARCHAR(50) NULL,
    [Technique] NVARCHAR(50) NULL,
    [Remark] NTEXT NULL
);

CREATE TABLE [dbo].[GExamDB] (
    [GExamID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OPDID] INT NOT NULL,
    [VDate] DATETIME NOT NULL,
    [Glasses] NVARCHAR(50) NULL,
    [Resph] NVARCHAR(50) NULL,
    [Recyl] NVARCHAR(50) NULL,
    [Reaxis] NVARCHAR(50) NULL,
    [REvision] NVARCHAR(50) NULL,
    [REAddon] NVARCHAR(50) NULL,
    [RevissionII] NVARCHAR(50) NULL,
    [RDisSPH] NVARCHAR(50) NULL,
    [RDisCyl] NVARCHAR(50) NULL,
    [DisAxis] NVARCHAR(50) NULL,
    [RDisVission] NVARCHAR(50) NULL,
    [RDisAddNo] NVARCHAR(50) NULL,
    [RDisVision] NVARCHAR(50) NULL,
    [RNeaSPH] NVARCHAR(50) NULL,
    [RNeaCYL] NVARCHAR(50) NULL,
    [RNeaVision] NVARCHAR(50) NULL,
    [RNeaVisionII] NVARCHAR(50) NULL,
    [RPrism] NVARCHAR(50) NULL,
    [LEsph] NVARCHAR(50) NULL,
    [LECyl] NVARCHAR(50) NULL,
    [LEAxis] NVARCHAR(50) NULL,
    [LEVission] NVARCHAR(50) NULL,
    [LEAddNo] NVARCHAR(50) NULL,
    [LEVisionII] NVARCHAR(50) NULL,
    [LDisSPH] NVARCHAR(50) NULL,
    [LDisCYL] NVARCHAR(50) NULL,
    [LDisAxis] NVARCHAR(50) NULL,
    [LDisVision] NVARCHAR(50) NULL,
    [LDisAddon] NVARCHAR(50) NULL,
    [LDisVisionII] NVARCHAR(50) NULL,
    [LNeaSPH] NVARCHAR(50) NULL,
    [LNeaCYL] NVARCHAR(50) NULL,
    [LNeaVison] NVARCHAR(50) NULL,
    [LNeaVisionII] NVARCHAR(50) NULL,
    [LPrism] NVARCHAR(50) NULL,
    [Remark] NTEXT NULL
);

CREATE TABLE [dbo].[RefLetter] (
    [RefID] INT NOT NULL PRIMARY KEY,
    [OPDID] INT NOT NULL,
    [RNote] NTEXT NULL,
    [RDate] DATETIME NOT NULL,
    [ATime] NVARCHAR(50) NULL
);

CREATE TABLE [dbo].[Pview] (
    [OPDID] INT NOT NULL PRIMARY KEY,
    [VDate] DATETIME NOT NULL,
    [FName] NVARCHAR(50) NULL,
    [LName] NVARCHAR(50) NULL,
    [Address] NVARCHAR(50) NULL,
    [City] NVARCHAR(50) NULL,
    [Phone] NVARCHAR(50) NULL,
    [Doctor] NVARCHAR(50) NULL
);

CREATE TABLE [dbo].[APview] (
    [AdmitID] INT NOT NULL PRIMARY KEY,
    [OPDID] INT NOT NULL,
    [AdmitDate] DATETIME NOT NULL,
    [FName] NVARCHAR(50) NULL,
    [LName] NVARCHAR(50) NULL,
    [Age] INT NOT NULL,
    [Gender] NVARCHAR(50) NULL,
    [Phone] NVARCHAR(50) NULL,
    [Doctor] NVARCHAR(50) NULL,
    [Bed] NVARCHAR(50) NULL,
    [Diagnosis] NVARCHAR(50) NULL,
    [Ward] NVARCHAR(50) NULL
);

-- Each user's rights: A add, E edit, D delete; 0 is not allowed. A user without a row has none.
CREATE TABLE [dbo].[UserRights] (
    [UserName] NVARCHAR(50) NOT NULL PRIMARY KEY,
    [A] INT NOT NULL,
    [E] INT NOT NULL,
    [D] INT NOT NULL
);
