-- The WIC database schema that the TableAdapters read and write.

CREATE TABLE ErrorLog (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    FFIDGrouping int NOT NULL,
    StackTrace varchar(8000) NULL,
    ErrorLogType varchar(100) NULL,
    Description varchar(2000) NULL,
    Computer varchar(100) NOT NULL,
    Facility varchar(50) NOT NULL,
    SessionID uniqueidentifier NULL,
    Source varchar(50) NOT NULL,
    SystemName varchar(50) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    DBSource varchar(255) NOT NULL,
    DataGram varbinary(max) NULL,
    ErrorDt datetimeoffset NOT NULL
);

CREATE TABLE ActiveSession (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Status char(1) NOT NULL,
    StfP_ID uniqueidentifier NOT NULL,
    Cln_ID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyDt datetime NOT NULL,
    PreventTimeoutIn bit NOT NULL
);

CREATE TABLE LaptopDiffgram (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    DatasetNm varchar(100) NOT NULL,
    DatasetVersion varchar(20) NOT NULL,
    Diffgram varbinary(max) NOT NULL,
    LaptopMachNm varchar(50) NULL,
    ProcessedDt smalldatetime NULL,
    UpdateDt smalldatetime NOT NULL,
    InsertDt datetime NOT NULL,
    FFIDGrouping int NULL,
    LS_ID uniqueidentifier NULL
);
