-- JuiceSales.vdb5: the sales records, as the sales window AA opens them.
-- JuiceSales: read and written by JuiceSalesTableAdapter (JLSalesSet.JuiceSales).
CREATE TABLE JuiceSales (
    Counter INTEGER PRIMARY KEY,
    DayAndDate NVARCHAR(255),
    Cups_Sold NVARCHAR(255),
    Juice_Sold NVARCHAR(255),
    Juice_Left DATETIME,
    Cost NVARCHAR(255)
);
