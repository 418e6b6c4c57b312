CREATE TABLE Customers (
    CustomerID nvarchar(100) NOT NULL PRIMARY KEY,
    CustomerName nvarchar(100) NOT NULL,
    CustomerPhone nvarchar(100) NULL
);

CREATE TABLE Sales (
    CustomerID nvarchar(100) NOT NULL,
    ComputerNo nvarchar(100) NOT NULL PRIMARY KEY,
    SellPrice money NULL,
    SellDate datetime NULL,
    CONSTRAINT FK_Customers_Sales FOREIGN KEY (CustomerID) REFERENCES Customers (CustomerID)
        ON DELETE CASCADE ON UPDATE CASCADE
);
