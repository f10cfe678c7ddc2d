CREATE TABLE [Dictionary] (
    [IDDictionary] INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
    [IDSignLanguage] INTEGER,
    [isPrivate] BOOLEAN,
    [bkColor] INT,
    [SWriting] BLOB,
    [Photo] BLOB,
    [Sign] BLOB,
    [SWritingSource] TEXT,
    [PhotoSource] TEXT,
    [SignSource] TEXT,
    [GUID] GUID,
    [Created] DATETIME,
    [LastModified] DATETIME,
    [IDSignPuddle] TEXT,
    [SignPuddleUser] TEXT,
    [PuddlePrev] TEXT,
    [PuddleNext] TEXT,
    [PuddlePNG] TEXT,
    [PuddleSVG] TEXT,
    [PuddleVideoLink] TEXT,
    [Sorting] TEXT,
    [PuddleTop] TEXT
);

CREATE TABLE [DictionaryGloss] (
    [IDDictionaryGloss] INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
    [IDDictionary] INTEGER REFERENCES [Dictionary] ([IDDictionary]),
    [IDCulture] INTEGER,
    [gloss] TEXT,
    [glosses] TEXT
);

CREATE TABLE [Frame] (
    [IDFrame] INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
    [IDDictionary] INTEGER REFERENCES [Dictionary] ([IDDictionary]),
    [FrameIndex] INT,
    [Left] INT,
    [Top] INT,
    [MinWidth] INT,
    [MinHeight] INT
);

CREATE TABLE [SignSymbols] (
    [IDSignSymbols] INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
    [IDFrame] INTEGER REFERENCES [Frame] ([IDFrame]),
    [code] INT,
    [x] INT,
    [y] INT,
    [z] INT,
    [hand] INT,
    [handcolor] INT,
    [palmcolor] INT,
    [size] DOUBLE
);

CREATE TABLE [SignSequence] (
    [IDSignSequence] INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
    [IDFrame] INTEGER REFERENCES [Frame] ([IDFrame]),
    [code] INT,
    [rank] INT
);

CREATE TABLE [PuddleText] (
    [IDPuddleText] INTEGER PRIMARY KEY NOT NULL,
    [IDDictionary] INTEGER REFERENCES [Dictionary] ([IDDictionary]),
    [EntryText] TEXT
);

CREATE TABLE [SignList] (
    [IDSignList] INTEGER PRIMARY KEY NOT NULL,
    [SignListName] TEXT,
    [GUID] GUID,
    [LastModified] DATETIME
);

CREATE TABLE [SignListSubTitles] (
    [IDSignListSubTitles] INTEGER PRIMARY KEY NOT NULL,
    [IDSignList] INTEGER REFERENCES [SignList] ([IDSignList]),
    [SubTitleName] TEXT,
    [MissingSigns] TEXT,
    [Rank] INT,
    [GUID] GUID,
    [LastModified] DATETIME
);

CREATE TABLE [SigninSignListSubTitles] (
    [IDSigninSignListSubTitle] INTEGER PRIMARY KEY NOT NULL,
    [IDSignListSubTitle] INTEGER REFERENCES [SignListSubTitles] ([IDSignListSubTitles]),
    [IDDictionary] INTEGER REFERENCES [Dictionary] ([IDDictionary]),
    [isNewSign] BOOLEAN,
    [isImportant] BOOLEAN,
    [rank] INT,
    [GUID] GUID,
    [LastModified] DATETIME
);

CREATE TABLE [Version] (
    [IDVersion] INTEGER PRIMARY KEY NOT NULL,
    [Major] INTEGER,
    [Minor] INTEGER,
    [DatabaseName] TEXT,
    [DatabaseType] TEXT
);

-- The entry columns that the signs-in-subtitle queries join to each sign.
CREATE VIEW [SignsBilingual] AS
    SELECT [IDDictionary], [IDSignLanguage], [IDSignPuddle], [Photo], [Sign], [PhotoSource], [SignSource]
    FROM [Dictionary];
