-- EldaVexData: the tables that the table adapters serve (DataSet1, shared/schema.txt).
-- Run once by the database layer when the database file does not exist yet.
CREATE TABLE [Birds] (
    [RingNo] nvarchar(10),
    [RingLetters] nvarchar(15) NOT NULL,
    [RingYear] nvarchar(3) NOT NULL,
    [RingNoVal] int NOT NULL,
    [LettersAbrev] nvarchar(5),
    [BirdColour] nvarchar(5),
    [EyeColour] nvarchar(10),
    [Sex] nvarchar(2),
    [BirdName] nvarchar(25),
    [Strain] nvarchar(40),
    [HatchDate] datetime,
    [StockBird] bit,
    [RaceBird] bit,
    [NotInLoft] bit,
    [NotInLoftReason] nvarchar(50),
    [PedNotes] nvarchar(300),
    [GenNotes] ntext,
    [SpecialNote] nvarchar(30),
    [Team] nvarchar(30),
    [FotoBird] image,
    [FotoEye] image,
    [FancierStockRating] int,
    [FancierRaceRating] int,
    [BandNo] nvarchar(30),
    [Sire] nvarchar(30),
    [Dam] nvarchar(30),
    PRIMARY KEY ([RingLetters], [RingYear], [RingNoVal])
);
CREATE TABLE [BirdColour] (
    [BirdColour] nvarchar(5) NOT NULL,
    PRIMARY KEY ([BirdColour])
);
CREATE TABLE [BirdStrain] (
    [Strain] nvarchar(40) NOT NULL,
    PRIMARY KEY ([Strain])
);
CREATE TABLE [CalendarInfo] (
    [Date] datetime NOT NULL,
    [Info] ntext,
    PRIMARY KEY ([Date])
);
CREATE TABLE [EyeColour] (
    [EyeColour] nvarchar(10) NOT NULL,
    PRIMARY KEY ([EyeColour])
);
CREATE TABLE [FancierInfo] (
    [UnionName] nvarchar(40) NOT NULL,
    [ClubName] nvarchar(40),
    [Adres1] nvarchar(50),
    [Adres2] nvarchar(50),
    [Town] nvarchar(40),
    [ZipCode] nvarchar(10),
    [Tel] nvarchar(15),
    [Cell] nvarchar(15),
    [Email] nvarchar(50),
    [Pool1Name] nvarchar(10),
    [Pool1Val] numeric(18,4),
    [Pool2Name] nvarchar(10),
    [Pool2Val] numeric(18,4),
    [Pool3Name] nvarchar(10),
    [Pool3Val] numeric(18,4),
    [Pool4Name] nvarchar(10),
    [Pool4Val] numeric(18,4),
    [Pool5Name] nvarchar(10),
    [Pool5Val] numeric(18,4),
    [Pool6Name] nvarchar(10),
    [Pool6Val] numeric(18,4),
    [NormalRatings] bit,
    [ToGetPoints] smallint,
    [FancierName] nvarchar(50),
    [UnlockCode] nvarchar(50),
    [UseDisgarding] bit,
    PRIMARY KEY ([UnionName])
);
CREATE TABLE [M1RaceInfo] (
    [BandNo] nvarchar(30) NOT NULL,
    [ClockDate] nvarchar(10),
    [ClockTime] nvarchar(10),
    [Colour] nvarchar(5),
    [Sex] nvarchar(1),
    [Position] smallint,
    [EventNo] smallint NOT NULL,
    PRIMARY KEY ([BandNo], [EventNo])
);
CREATE TABLE [M1RacesFlown] (
    [RaceType] nvarchar(10),
    [DateFlown] datetime,
    [EventNo] smallint NOT NULL,
    PRIMARY KEY ([EventNo])
);
CREATE TABLE [PairRatings] (
    [PairId] int NOT NULL,
    [RatedYear] nvarchar(5) NOT NULL,
    [Rating] numeric(18,4),
    PRIMARY KEY ([PairId], [RatedYear])
);
CREATE TABLE [Pairs] (
    [PairId] INTEGER PRIMARY KEY AUTOINCREMENT,
    [PairName] nvarchar(25),
    [CockRingNo] nvarchar(30) NOT NULL,
    [HenRingNo] nvarchar(30) NOT NULL,
    [PairedDate] datetime,
    [PairNotes] ntext,
    [FancierPairRating] int,
    [FancierPairRating1] numeric(18,4),
    UNIQUE ([CockRingNo], [HenRingNo])
);
CREATE TABLE [RacersRatings] (
    [BandNo] nvarchar(30) NOT NULL,
    [RatedYear] nvarchar(5) NOT NULL,
    [Rating] numeric(18,4),
    [Sire] nvarchar(30),
    [Dam] nvarchar(30),
    [RacesFlown] smallint,
    PRIMARY KEY ([BandNo], [RatedYear])
);
CREATE TABLE [RacesFlown] (
    [BandNo] nvarchar(30) NOT NULL,
    [RingNo] nvarchar(10),
    [RingLetters] nvarchar(15),
    [RingYear] nvarchar(3),
    [BirdColour] nvarchar(5),
    [Sex] nvarchar(2),
    [RaceName] nvarchar(30),
    [RaceDate] datetime NOT NULL,
    [Distance] numeric(18,4),
    [Velocity] numeric(18,4),
    [Weather] nvarchar(50),
    [Temperature] smallint,
    [LoftPos] smallint,
    [ClubPos] smallint,
    [FedPos] smallint,
    [UnionPos] smallint,
    [Nom] bit,
    [Pool1] bit,
    [Pool2] bit,
    [Pool3] bit,
    [Pool4] bit,
    [Pool5] bit,
    [Pool6] bit,
    [Special] nvarchar(30),
    [Team] nvarchar(30),
    [PrizeMoney] numeric(18,4),
    [LoftPoints] numeric(18,4),
    [BirdsCompeting] int,
    PRIMARY KEY ([BandNo], [RaceDate])
);
CREATE TABLE [Races] (
    [RaceName] nvarchar(30) NOT NULL,
    [RaceDate] datetime NOT NULL,
    [RaceDistance] numeric(18,4),
    [BirdsUnderScheme] tinyint,
    [AmountPerBird] numeric(18,4),
    [NomFee] numeric(18,4),
    [Weather] nvarchar(50),
    [Temperature] smallint,
    [RatingsUpdated] bit,
    PRIMARY KEY ([RaceName], [RaceDate])
);
CREATE TABLE [RaceTeam] (
    [TeamName] nvarchar(30) NOT NULL,
    PRIMARY KEY ([TeamName])
);
CREATE TABLE [StockBirdRatings] (
    [RingNo] nvarchar(30) NOT NULL,
    [RatedYear] nvarchar(5) NOT NULL,
    [Rating] numeric(18,4),
    PRIMARY KEY ([RingNo], [RatedYear])
);
CREATE TABLE [TrainingFlights] (
    [TrainingPoint] nvarchar(30) NOT NULL,
    [TrainingDate] datetime NOT NULL,
    [TrainingDistance] numeric(18,4),
    PRIMARY KEY ([TrainingPoint], [TrainingDate])
);
CREATE TABLE [TrainingFlown] (
    [RingNo] nvarchar(30) NOT NULL,
    [BirdColour] nvarchar(5),
    [Sex] nvarchar(2),
    [TrainingPoint] nvarchar(30) NOT NULL,
    [TrainingDate] datetime NOT NULL,
    [TrainingDistance] numeric(18,4),
    [Velocity] numeric(18,4),
    [Weather] nvarchar(50),
    [LoftPos] smallint,
    [LoftPoints] tinyint,
    PRIMARY KEY ([RingNo], [TrainingPoint], [TrainingDate])
);
