-- Schema of Database1, as the typed Database1DataSet describes its tables.
CREATE TABLE [dbo].[Chapter] (
    [idChapter]   INT            NOT NULL PRIMARY KEY,
    [nameChapter] NVARCHAR (500) NULL
);

CREATE TABLE [dbo].[TypeUser] (
    [idTypeUser] INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [Comment]    NTEXT NULL
);

CREATE TABLE [dbo].[Personal] (
    [idPersonal] INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [idChapter]  INT           NULL,
    [idTypeUser] INT           NULL,
    [name]       NVARCHAR (50) NULL
);

CREATE TABLE [dbo].[Room] (
    [idRoom]    INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [idChapter] INT           NULL,
    [name]      NVARCHAR (50) NULL
);

CREATE TABLE [dbo].[Case] (
    [idCase]       INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [name]         TEXT          NULL,
    [idChapter]    INT           NULL,
    [idRoom]       INT           NULL,
    [codeAmval]    TEXT          NULL,
    [MB]           TEXT          NULL,
    [CPU]          TEXT          NULL,
    [HDD]          TEXT          NULL,
    [RAM]          TEXT          NULL,
    [FDD]          TEXT          NULL,
    [VGA]          TEXT          NULL,
    [MONITOR]      TEXT          NULL,
    [POWER]        TEXT          NULL,
    [MOUSE]        TEXT          NULL,
    [SOUND]        TEXT          NULL,
    [SPEAKER]      TEXT          NULL,
    [CDROM]        TEXT          NULL,
    [CDRW]         TEXT          NULL,
    [DVDROM]       TEXT          NULL,
    [DVDRW]        TEXT          NULL,
    [COMBO]        TEXT          NULL,
    [other]        NTEXT         NULL,
    [Garranty]     NVARCHAR (50) NULL,
    [dateGarranty] NVARCHAR (50) NULL
);

CREATE TABLE [dbo].[Belonging] (
    [idBelonging] INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [idChapter]   INT           NULL,
    [codeamval]   NVARCHAR (50) NULL,
    [type]        NVARCHAR (50) NULL,
    [model]       NVARCHAR (50) NULL,
    [mark]        NVARCHAR (50) NULL,
    [NoSeriyal]   NVARCHAR (50) NULL
);

CREATE TABLE [dbo].[NetworkPower] (
    [idNetworkPower] INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [idChapter]      INT           NULL,
    [codeamval]      NVARCHAR (50) NULL,
    [Noserial]       NVARCHAR (50) NULL,
    [model]          NVARCHAR (50) NULL,
    [typeDastgah]    NVARCHAR (50) NULL
);
