-- JuiceLedger.vdb5: the batches and their costs, as the Batches window opens them.
-- Juice: read and written by JuiceDataTableAdapter (JLDataSet.JuiceData).
CREATE TABLE Juice (
    Id INTEGER PRIMARY KEY,
    Deleted NVARCHAR(255),
    Version NVARCHAR(255),
    Creation_Date DATETIME,
    MUserId NVARCHAR(255),
    MUserName NVARCHAR(255),
    MComputerName NVARCHAR(255),
    ValidationCode NVARCHAR(255),
    DownloadCode NVARCHAR(255),
    FirstName NVARCHAR(255),
    LastName NVARCHAR(255),
    Email NVARCHAR(255),
    Company NVARCHAR(255),
    IsRegistered BIT
);
-- JuiceCosts: read and written by JuiceCostsTableAdapter (JLDataSet.JuiceCosts).
CREATE TABLE JuiceCosts (
    JuiceCostID INTEGER PRIMARY KEY,
    CostAdjustment FLOAT,
    CostAdjustmentPercent FLOAT,
    Min FLOAT,
    Max FLOAT,
    Deviation FLOAT,
    FromDate DATETIME,
    ToDate DATETIME,
    A BIT
);
