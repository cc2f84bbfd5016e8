-- The metallica database: the four tables as the typed DataSets dsMetallica and metDataSet describe them.
CREATE TABLE [dbo].[Show] (
    [ShowNumber] int IDENTITY(1,1) PRIMARY KEY,
    [Year] int NOT NULL,
    [Month] int NOT NULL,
    [Day] int NOT NULL,
    [City] varchar(50) NOT NULL,
    [State] varchar(50) NULL,
    [Country] varchar(50) NOT NULL,
    [Venue] varchar(50) NOT NULL,
    [Notes] varchar(50) NULL,
    [Verified] bit NOT NULL,
    [SetlistNumber] int NULL
);

CREATE TABLE [dbo].[Song] (
    [SongNumber] int IDENTITY(1,1) PRIMARY KEY,
    [Name] varchar(55) NOT NULL
);

CREATE TABLE [dbo].[Setlist] (
    [SetlistNumber] int IDENTITY(1,1) PRIMARY KEY,
    [ShowNumber] int NOT NULL,
    [Song01] int NOT NULL,
    [Song02] int NULL,
    [Song03] int NULL,
    [Song04] int NULL,
    [Song05] int NULL,
    [Song06] int NULL,
    [Song07] int NULL,
    [Song08] int NULL,
    [Song09] int NULL,
    [Song10] int NULL,
    [Song11] int NULL,
    [Song12] int NULL,
    [Song13] int NULL,
    [Song14] int NULL,
    [Song15] int NULL,
    [Song16] int NULL,
    [Song17] int NULL,
    [Song18] int NULL,
    [Song19] int NULL,
    [Song20] int NULL,
    [Song21] int NULL,
    [Song22] int NULL,
    [Song23] int NULL,
    [Song24] int NULL,
    [Song25] int NULL
);

CREATE TABLE [dbo].[Users] (
    [Username] varchar(16) NOT NULL PRIMARY KEY,
    [Password] varchar(16) NOT NULL
);
