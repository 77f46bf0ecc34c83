-- Schema of the RalviNex database (the Access tables, in SQLite) with the rows the program needs
-- before first use. Text compares case-insensitively as in Access; dates are ISO text
-- 'yyyy-MM-dd HH:mm:ss' in DATETIME columns; Yes/No columns hold 1/0.
CREATE TABLE CompanyInfo (
  CompanyID INTEGER PRIMARY KEY,
  CompanyName TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE,
  Contact1 TEXT COLLATE NOCASE,
  Contact2 TEXT COLLATE NOCASE,
  FaxNumber TEXT COLLATE NOCASE,
  Email TEXT COLLATE NOCASE,
  Logo TEXT COLLATE NOCASE,
  Website TEXT COLLATE NOCASE,
  InvoiceSize TEXT COLLATE NOCASE DEFAULT 'Half Page',
  InvoiceNote TEXT COLLATE NOCASE,
  KeyUpdate TEXT COLLATE NOCASE
);
CREATE TABLE UserInfo (
  UserID INTEGER PRIMARY KEY,
  UserName TEXT COLLATE NOCASE,
  LoginID TEXT COLLATE NOCASE,
  Password TEXT COLLATE NOCASE,
  Role TEXT COLLATE NOCASE,
  MobileNo TEXT COLLATE NOCASE,
  Email TEXT COLLATE NOCASE,
  Picture BLOB,
  Status BOOLEAN NOT NULL DEFAULT 0
);
CREATE TABLE VendorInfo (
  CID INTEGER PRIMARY KEY,
  CompanyName TEXT COLLATE NOCASE,
  fldAccountNo TEXT COLLATE NOCASE,
  fldOwnerName TEXT COLLATE NOCASE,
  fldOwnerMobile TEXT COLLATE NOCASE,
  fldCity TEXT COLLATE NOCASE,
  fldTel TEXT COLLATE NOCASE,
  fldFax TEXT COLLATE NOCASE,
  fldWeb TEXT COLLATE NOCASE
);
CREATE TABLE Customers (
  CustomerID INTEGER PRIMARY KEY,
  Name TEXT COLLATE NOCASE,
  Contact TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  FaxNo TEXT COLLATE NOCASE,
  Website TEXT COLLATE NOCASE,
  AccountNo TEXT COLLATE NOCASE
);
CREATE TABLE ProductName (
  NID INTEGER PRIMARY KEY,
  ProductName TEXT COLLATE NOCASE
);
CREATE TABLE ProductCompany (
  NIC INTEGER PRIMARY KEY,
  ProductCompany TEXT COLLATE NOCASE
);
CREATE TABLE ProductDetails (
  ProductID INTEGER PRIMARY KEY,
  ProdBarcode TEXT COLLATE NOCASE,
  ProductName TEXT COLLATE NOCASE,
  ProductCompany TEXT COLLATE NOCASE,
  ProductModel TEXT COLLATE NOCASE,
  OtherDetails TEXT COLLATE NOCASE
);
CREATE TABLE Orders (
  OrderID INTEGER PRIMARY KEY,
  ProductID INTEGER,
  VendorID INTEGER DEFAULT 0,
  VendorInvoiceNo TEXT COLLATE NOCASE,
  PurchaseDate DATETIME,
  PurchasePrice DOUBLE DEFAULT 0,
  Quantity INTEGER DEFAULT 0,
  Warranty BOOLEAN NOT NULL DEFAULT 0,
  WarrantyType TEXT COLLATE NOCASE,
  IsSerialized BOOLEAN NOT NULL DEFAULT 0,
  OriginalQty INTEGER DEFAULT 0
);
CREATE TABLE ProductIdentity (
  IdentificationID INTEGER PRIMARY KEY,
  ProductID INTEGER,
  OrderID INTEGER,
  SerialNo TEXT COLLATE NOCASE,
  InvoiceNo INTEGER DEFAULT 0,
  Status BOOLEAN NOT NULL DEFAULT 0
);
CREATE TABLE SaleInvoice (
  InvoiceID INTEGER PRIMARY KEY,
  InvoiceDate DATETIME,
  CustomerID INTEGER DEFAULT 0,
  CustomerName TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  ContactNo TEXT COLLATE NOCASE,
  Narration TEXT COLLATE NOCASE,
  TotalAmount DOUBLE DEFAULT 0,
  Discount DOUBLE DEFAULT 0,
  CashReceived DOUBLE DEFAULT 0,
  Balance DOUBLE DEFAULT 0,
  updatedDate DATETIME,
  IsDeposit BOOLEAN NOT NULL DEFAULT 0,
  SaleReturn BOOLEAN NOT NULL DEFAULT 0
);
CREATE TABLE BridgeProductInvoice (
  BridgeID INTEGER PRIMARY KEY,
  ProductID INTEGER,
  InvoiceID INTEGER,
  OrderID INTEGER,
  Quantity INTEGER DEFAULT 0,
  SaleDate DATETIME,
  SalePrice DOUBLE DEFAULT 0,
  UserID INTEGER DEFAULT 0,
  WarrantyClaimed BOOLEAN NOT NULL DEFAULT 0
);
CREATE TABLE Ledger (
  LedgerID INTEGER PRIMARY KEY,
  VenderID INTEGER DEFAULT 0,
  VendorName TEXT COLLATE NOCASE,
  LedgerDate DATETIME,
  Narration TEXT COLLATE NOCASE,
  Debit DOUBLE DEFAULT 0,
  Credit DOUBLE DEFAULT 0,
  OrderID INTEGER DEFAULT 0,
  PurchaseReturn BOOLEAN NOT NULL DEFAULT 0
);
CREATE TABLE SaleReturn (
  ReturnID INTEGER PRIMARY KEY,
  ProductID INTEGER,
  InvoiceID INTEGER,
  ReturnDate DATETIME,
  AmountReturned DOUBLE DEFAULT 0,
  Quantity INTEGER DEFAULT 0,
  SerialNo TEXT COLLATE NOCASE
);
CREATE TABLE PurchaseReturn (
  PurchaseRetID INTEGER PRIMARY KEY,
  ProductID INTEGER,
  OrderID INTEGER,
  AmountReturned DOUBLE DEFAULT 0,
  ReturnDate DATETIME,
  Quantity INTEGER DEFAULT 0,
  SerialNo TEXT COLLATE NOCASE
);
CREATE TABLE Warranty (
  WarrantyID INTEGER PRIMARY KEY,
  ProductID INTEGER,
  BridgeID INTEGER,
  ClaimDate DATETIME,
  RecievedDate DATETIME,
  DeliveredDate DATETIME,
  WarrantyStatus TEXT COLLATE NOCASE,
  Quantity INTEGER DEFAULT 0,
  SerialNo TEXT COLLATE NOCASE
);
CREATE TABLE Expenses (
  ExpenseID INTEGER PRIMARY KEY,
  ExpenseType TEXT COLLATE NOCASE,
  ExDate DATETIME,
  Amount DOUBLE DEFAULT 0,
  Narration TEXT COLLATE NOCASE
);
CREATE TABLE ExpenseType (
  ExpenseTypeID INTEGER PRIMARY KEY,
  ExpenseType TEXT COLLATE NOCASE
);
-- work tables, emptied and refilled by the program
CREATE TABLE Barcode (
  PID INTEGER,
  SerialNum TEXT COLLATE NOCASE,
  imgs TEXT COLLATE NOCASE
);
CREATE TABLE temProductDetails (
  IID INTEGER PRIMARY KEY,
  ProductID INTEGER,
  ProdBarcode TEXT COLLATE NOCASE,
  ProductName TEXT COLLATE NOCASE,
  ProductCompany TEXT COLLATE NOCASE,
  ProductModel TEXT COLLATE NOCASE,
  OtherDetails TEXT COLLATE NOCASE,
  SalePrice INTEGER,
  Quantity INTEGER,
  ItemTotal INTEGER,
  UnitPrice INTEGER,
  IsSerialized BOOLEAN NOT NULL DEFAULT 0
);
CREATE TABLE TempProdDetail2 (
  TempProductDetailID INTEGER PRIMARY KEY,
  ProductID INTEGER,
  OrderID INTEGER,
  SerialNo TEXT COLLATE NOCASE
);
CREATE TABLE TempSaleLedger (
  ID INTEGER PRIMARY KEY,
  InvoiceID INTEGER,
  CustomerID INTEGER,
  CustomerName TEXT COLLATE NOCASE,
  LedgerDate DATETIME,
  Narration TEXT COLLATE NOCASE,
  Debit DOUBLE,
  Credit DOUBLE,
  Balance DOUBLE
);
CREATE TABLE TempLedger (
  ID INTEGER PRIMARY KEY,
  LedgerID INTEGER,
  VendorID INTEGER,
  VendorName TEXT COLLATE NOCASE,
  LedgerDate DATETIME,
  Narration TEXT COLLATE NOCASE,
  Debit DOUBLE,
  Credit DOUBLE,
  Balance DOUBLE
);
CREATE TABLE TempPayable (
  PartyID INTEGER,
  PartyName TEXT COLLATE NOCASE,
  AmountRem DOUBLE
);
CREATE TABLE TempReceiveable (
  PartyID INTEGER,
  PartyName TEXT COLLATE NOCASE,
  AmountRem DOUBLE
);
CREATE TABLE temProfitLoss (
  TemProfitID INTEGER PRIMARY KEY,
  ProfitMonth TEXT COLLATE NOCASE,
  SalesProfit INTEGER,
  Expenses INTEGER,
  FinalProfit INTEGER,
  ProfitDay TEXT COLLATE NOCASE
);
-- company settings row, the cash purchase vendor, the cash sale customer, the administrator
INSERT INTO CompanyInfo (CompanyID, CompanyName, InvoiceSize, KeyUpdate) VALUES (1, '', 'Half Page', '');
INSERT INTO VendorInfo (CID, CompanyName) VALUES (1000, '- Cash Purchase -');
INSERT INTO Customers (CustomerID, Name) VALUES (2000, '- Cash Sale -');
INSERT INTO UserInfo (UserID, UserName, LoginID, Password, Role, MobileNo, Email, Status) VALUES (1, 'Admin', 'admin', 'admin', 'Admin', '', '', 1);
