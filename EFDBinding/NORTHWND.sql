CREATE TABLE Customers (
  CustomerID char(5) NOT NULL PRIMARY KEY,
  CompanyName varchar(40) NOT NULL,
  ContactName varchar(30),
  ContactTitle varchar(30),
  Address varchar(60),
  City varchar(15),
  Region varchar(15),
  PostalCode varchar(10),
  Country varchar(15),
  Phone varchar(24),
  Fax varchar(24)
);

CREATE TABLE Orders (
  OrderID int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CustomerID char(5),
  EmployeeID int,
  OrderDate datetime,
  RequiredDate datetime,
  ShippedDate datetime,
  ShipVia int,
  Freight decimal(19,4) DEFAULT 0,
  ShipName varchar(40),
  ShipAddress varchar(60),
  ShipCity varchar(15),
  ShipRegion varchar(15),
  ShipPostalCode varchar(10),
  ShipCountry varchar(15),
  CONSTRAINT FK_Orders_Customers FOREIGN KEY (CustomerID) REFERENCES Customers (CustomerID)
);
