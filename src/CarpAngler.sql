-- The schema of CarpAngler.db: the tables of FishDataSet, LocationDataSet and CarpAnglerDataSet.
CREATE TABLE FishTable (
    RecordNumber INTEGER PRIMARY KEY AUTOINCREMENT,
    Species VARCHAR(100),
    Description VARCHAR(800),
    BritishRecord VARCHAR(100),
    Image BLOB
);

CREATE TABLE LocationTable (
    RecordNumber INTEGER PRIMARY KEY AUTOINCREMENT,
    Name VARCHAR(400),
    Description VARCHAR(800),
    Stocking VARCHAR(300),
    Url VARCHAR(400),
    Image1 BLOB
);

CREATE TABLE CarpAnglerTable (
    RecordNumber INTEGER PRIMARY KEY AUTOINCREMENT,
    Date DATETIME,
    Time VARCHAR(10),
    Species VARCHAR(100),
    Description VARCHAR(800),
    BritishRecord VARCHAR(100),
    FishImage BLOB,
    BaitName VARCHAR(200),
    BaitDescription VARCHAR(800),
    AirTemp VARCHAR(20),
    WaterTemp VARCHAR(20),
    Pressure VARCHAR(20),
    GeneralConditions VARCHAR(800),
    LocationName VARCHAR(400),
    LocationDescription VARCHAR(800),
    Stocking VARCHAR(300),
    Url VARCHAR(400),
    LocationImage BLOB,
    Weight VARCHAR(50),
    PersonalBest VARCHAR(20),
    PersonalFirst VARCHAR(20),
    Notes VARCHAR(800),
    RigName VARCHAR(200),
    RigDescription VARCHAR(800),
    Image1 BLOB,
    Image2 BLOB
);
