CREATE TABLE [Settings] (
    [IDSettings] INTEGER PRIMARY KEY NOT NULL,
    [Settings] TEXT
);

CREATE TABLE [Favorites] (
    [IDFavorites] INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
    [FavoriteName] TEXT,
    [Bottom] INT,
    [Left] INT,
    [Height] INT,
    [Width] INT,
    [img] BLOB
);

CREATE TABLE [FavSymbols] (
    [IDFavSymbols] INT,
    [IDFavorites] INT,
    [sym_code] INT,
    [x] INT,
    [y] INT,
    [z] INT,
    [hand] INT,
    [handcolor] INT,
    [palmcolor] INT,
    [size] SINGLE
);
