CREATE TABLE [UICultures] (
    [IDCulture] INTEGER PRIMARY KEY NOT NULL,
    [CultureName] VARCHAR(255),
    [CultureIdentifier] VARCHAR(255),
    [CultureIdentifierDec] SMALLINT,
    [LanguageCountryRegion] VARCHAR(255),
    [Enabled] BIT NOT NULL,
    [NeutralCulture] BIT NOT NULL,
    [GUID] VARCHAR(38),
    [LastChange] DATETIME
);

CREATE TABLE [UIGroups] (
    [IdUIGroup] INTEGER PRIMARY KEY NOT NULL,
    [UIGroup] VARCHAR(50),
    [GUID] VARCHAR(38),
    [LastChange] DATETIME
);

CREATE TABLE [UIItems] (
    [IdUIItem] INTEGER PRIMARY KEY NOT NULL,
    [IDUIGroup] INTEGER REFERENCES [UIGroups] ([IdUIGroup]),
    [UIItem] VARCHAR(100),
    [GUID] VARCHAR(38),
    [LastChange] DATETIME
);

CREATE TABLE [UISignLanguages] (
    [IDSignLanguage] INTEGER PRIMARY KEY NOT NULL,
    [SignLanguage] VARCHAR(255),
    [CommonName] VARCHAR(255),
    [Country] VARCHAR(255),
    [ISO6393] VARCHAR(255),
    [Acronym] VARCHAR(255),
    [Enabled] BIT NOT NULL,
    [GUID] VARCHAR(38),
    [LastChange] DATETIME
);

CREATE TABLE [UIPictures] (
    [IdUIPictures] INTEGER PRIMARY KEY NOT NULL,
    [IDUIItem] INTEGER REFERENCES [UIItems] ([IdUIItem]),
    [UIItem] VARCHAR(100),
    [IDSignLanguage] INTEGER REFERENCES [UISignLanguages] ([IDSignLanguage]),
    [UIPicture] BLOB,
    [GUID] VARCHAR(38),
    [LastChange] DATETIME
);

CREATE TABLE [UITranslations] (
    [IdUITranslation] INTEGER PRIMARY KEY NOT NULL,
    [IDUIItem] INTEGER REFERENCES [UIItems] ([IdUIItem]),
    [IDCulture] INTEGER,
    [UIContext] TEXT,
    [UITranslation] TEXT,
    [GUID] VARCHAR(38),
    [LastChange] DATETIME
);

CREATE TABLE [Version] (
    [IDVersion] INTEGER PRIMARY KEY NOT NULL,
    [Major] INTEGER,
    [Minor] INTEGER,
    [DatabaseName] VARCHAR(50),
    [DatabaseType] VARCHAR(50)
);
