CREATE TABLE [category] (
    [IDCategory] INTEGER PRIMARY KEY NOT NULL,
    [CategoryName] TEXT,
    [IDUIItem] INT
);

CREATE TABLE [group] (
    [IDGroup] INTEGER PRIMARY KEY NOT NULL,
    [IDISWACategory] INT,
    [Hex] TEXT,
    [IDSymbol] TEXT,
    [BaseSymbols] INT,
    [StandardColor] TEXT,
    [SSS] TEXT,
    [CharacterCode] INT
);

CREATE TABLE [symbolgroup] (
    [sg_code] INTEGER PRIMARY KEY NOT NULL,
    [sg_sym_code] INT REFERENCES [symbol] ([sym_code]),
    [sg_num] INT,
    [sg_cat_num] INT REFERENCES [category] ([IDCategory]),
    [sg_grp_num] INT,
    [sg_bases] INT,
    [sg_color] VARCHAR(6),
    [sg_token] VARCHAR(1),
    [sg_name] VARCHAR(255)
);

CREATE TABLE [basesymbol] (
    [bs_code] INTEGER PRIMARY KEY NOT NULL,
    [bs_sym_code] INT REFERENCES [symbol] ([sym_code]),
    [bs_sg_code] INT REFERENCES [symbolgroup] ([sg_code]),
    [bs_num] INT,
    [bs_bas_num] INT,
    [bs_var_num] INT,
    [bs_vars] INT,
    [bs_fills] INT,
    [bs_rots] INT,
    [bs_name] VARCHAR(255),
    [UseArrowChooser] BIT,
    [ShowWallPlane] BIT,
    [ShowWallPlaneImage] BIT,
    [ShowFloorPlane] BIT,
    [ShowFloorPlaneImage] BIT,
    [ShowFlip] BIT,
    [ShowVP3VP7] BIT
);

CREATE TABLE [symbol] (
    [sym_code] INTEGER PRIMARY KEY NOT NULL,
    [sym_sss] VARCHAR(13),
    [sym_fill] INT,
    [sym_rot] INT,
    [sym_w] INT,
    [sym_h] INT,
    [sym_bs_code] INT REFERENCES [basesymbol] ([bs_code]),
    [sym_sg_code] INT REFERENCES [symbolgroup] ([sg_code]),
    [sym_png] BLOB,
    [sym_illus] BLOB,
    [sym_id] VARCHAR(18),
    [sym_svg_line] TEXT,
    [sym_svg_fill] TEXT,
    [sort_weight] TEXT
);

CREATE TABLE [rootshape] (
    [IDRootshape] INTEGER PRIMARY KEY NOT NULL,
    [RootshapeName] TEXT,
    [IDUIItem] INT
);

CREATE TABLE [rootshapegroup] (
    [IDRootshapeGroup] INTEGER PRIMARY KEY NOT NULL,
    [RootshapeGroupName] TEXT,
    [IDUIItem] INT
);

CREATE TABLE [rootshapequick] (
    [IDRootshapeQuick] INTEGER PRIMARY KEY NOT NULL,
    [RootshapeQuickName] TEXT,
    [IDUIItem] INT
);

CREATE TABLE [actionfinger] (
    [IDActionFinger] INTEGER PRIMARY KEY NOT NULL,
    [ActionFingerName] TEXT,
    [IDUIItem] INT,
    [Order] INT
);

CREATE TABLE [multiplefinger] (
    [IDMultipleFinger] INTEGER PRIMARY KEY NOT NULL,
    [MultipleFingerName] TEXT,
    [IDUIItem] INT,
    [Order] INT
);

CREATE TABLE [thumbposition] (
    [IDThumbPosition] INTEGER PRIMARY KEY NOT NULL,
    [ThumbPositionName] TEXT,
    [IDUIItem] INT,
    [Order] INT
);

CREATE TABLE [classification] (
    [class_code] INTEGER PRIMARY KEY NOT NULL,
    [class_bs_code] INT REFERENCES [basesymbol] ([bs_code]),
    [IDRootShapeGroup] INT REFERENCES [rootshapegroup] ([IDRootshapeGroup]),
    [IDRootShape] INT REFERENCES [rootshape] ([IDRootshape]),
    [IDRootShapeQuick] INT REFERENCES [rootshapequick] ([IDRootshapeQuick]),
    [IDActionFinger] INT REFERENCES [actionfinger] ([IDActionFinger]),
    [IDMultipleFinger] INT REFERENCES [multiplefinger] ([IDMultipleFinger]),
    [IDThumbPosition] INT REFERENCES [thumbposition] ([IDThumbPosition]),
    [Thumb] BIT,
    [Index] BIT,
    [Middle] BIT,
    [Ring] BIT,
    [Baby] BIT
);

CREATE TABLE [basesymbol1] (
    [IDBaseSymbol] INTEGER PRIMARY KEY NOT NULL,
    [IDISWAGroup] INT,
    [BaseName] TEXT,
    [Character Code] INT,
    [BaseSymbol] TEXT,
    [Variations] TEXT,
    [Valid Fills] TEXT,
    [Valid Rotations] TEXT,
    [IDUIItem] INT
);

CREATE TABLE [version] (
    [IDVersion] INTEGER PRIMARY KEY NOT NULL,
    [Major] INT,
    [Minor] INT,
    [DatabaseName] TEXT,
    [DatabaseType] TEXT
);
