-- JuiceGrinder2012.vdb5: the suppliers, the file the suppliers adapter GM opens.
-- Suppliers: read and written by GM (SuppliersDataset.Suppliers).
CREATE TABLE Suppliers (
    ID INTEGER PRIMARY KEY,
    Name NVARCHAR(255) NOT NULL,
    Company NVARCHAR(255),
    Address NVARCHAR(255),
    City NVARCHAR(255),
    State NVARCHAR(255),
    Zip NVARCHAR(255),
    Country NVARCHAR(255),
    OfficePhone NVARCHAR(255),
    CellPhone NVARCHAR(255),
    Fax NVARCHAR(255),
    Email NVARCHAR(255),
    Website NVARCHAR(255),
    Notes NVARCHAR(255),
    ContactName NVARCHAR(255),
    AccountNumber NVARCHAR(255)
);
