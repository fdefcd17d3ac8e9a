-- Schema of BKS_DB.accdb (SQLite, standing in for the Access database): the 20 tables of the
-- typed DataSet BKS_DBDataSet, with its columns, types, unique keys and AutoIncrement IDs.
CREATE TABLE Apiary (ID TEXT PRIMARY KEY, Apiary_Name TEXT, Apiary_Date DATETIME, Owner TEXT, Phone TEXT, Location TEXT, District TEXT, Region TEXT, Country TEXT, Latitude TEXT, Longitude TEXT);
CREATE TABLE Beekeeper (ID TEXT PRIMARY KEY, Beekeeper_name TEXT, [Position] TEXT, Gender TEXT, ModernBeehive TEXT, TraditionalBeehive TEXT, NameOfGroup TEXT, District TEXT, Portion TEXT, Region TEXT, Country TEXT);
CREATE TABLE Customer (CustomerID TEXT PRIMARY KEY, CustomerName TEXT, Address TEXT, City TEXT, ContactNo TEXT, Notes TEXT);
CREATE TABLE equiProduct_Pricing (ProductName TEXT PRIMARY KEY, Price DOUBLE);
CREATE TABLE EquiProductSold (ID INTEGER PRIMARY KEY AUTOINCREMENT, BillNo TEXT, ProductName TEXT, Quantity INTEGER, Rate DOUBLE, Amount DOUBLE);
CREATE TABLE EquiSales (BillNo TEXT PRIMARY KEY, BillDate DATETIME, CustomerID TEXT, SubTotal DOUBLE, VATPer DOUBLE, VATAmount DOUBLE, STPer DOUBLE, STAmount DOUBLE, GrandTotal DOUBLE, TotalPayment DOUBLE, PaymentDue DOUBLE);
CREATE TABLE EquiStock (StockID INTEGER PRIMARY KEY AUTOINCREMENT, StockDate DATETIME, ProductName TEXT, Quantity INTEGER);
CREATE TABLE EquiTemp_Stock (ID INTEGER PRIMARY KEY AUTOINCREMENT, ProductName TEXT, TotalQuantity INTEGER);
CREATE TABLE Harvest (ID INTEGER PRIMARY KEY AUTOINCREMENT, ApiaryID TEXT, Harvest_Date DATETIME, ProductName TEXT, Quantity INTEGER, Nectar_Source TEXT, MoisturePer DOUBLE, Comments TEXT);
CREATE TABLE Hive (ID TEXT PRIMARY KEY, Hive_Date DATETIME, Type TEXT, ApiaryID TEXT, State TEXT, Queen TEXT, Frame_count INTEGER, Strength INTEGER, GPS TEXT, Comment TEXT);
CREATE TABLE Inspection_general (ID INTEGER PRIMARY KEY AUTOINCREMENT, Hive_ID TEXT, Insp_Date DATETIME, chkQueen TEXT, chkEggs TEXT, chkUncapped_blood TEXT, chkCapped_Blood TEXT, StrengthPer DOUBLE, Hive_State TEXT, Temperature TEXT);
CREATE TABLE Inspection_Hive_condition (ID INTEGER PRIMARY KEY AUTOINCREMENT, Hive_ID TEXT, hive_cond_date DATETIME, Population TEXT, queen_cells TEXT, Laying_pattern TEXT, Equipment_condition TEXT, Brace_Comb TEXT, Propolis TEXT, dead_bees TEXT, FoundationType TEXT, Moisture TEXT, mold TEXT, Disease TEXT, Treatment TEXT);
CREATE TABLE Product (ProductName TEXT PRIMARY KEY);
CREATE TABLE Product_Pricing (ID INTEGER PRIMARY KEY AUTOINCREMENT, ProductName TEXT, Volume INTEGER, Price DOUBLE);
CREATE TABLE ProductSold (ID INTEGER PRIMARY KEY AUTOINCREMENT, BillNo TEXT, ProductName TEXT, Quantity INTEGER, Rate DOUBLE, Unit INTEGER, Amount DOUBLE);
CREATE TABLE Registration (UserName TEXT PRIMARY KEY, UserType TEXT, User_Password TEXT, NameOfuser TEXT, ContactNo TEXT, Email TEXT, JoiningDate DATETIME);
CREATE TABLE Sales (BillNo TEXT PRIMARY KEY, BillDate DATETIME, CustomerID TEXT, SubTotal DOUBLE, VATPer DOUBLE, VATAmount DOUBLE, STPer DOUBLE, STAmount DOUBLE, GrandTotal DOUBLE, TotalPayment DOUBLE, PaymentDue DOUBLE);
CREATE TABLE Stock (StockID INTEGER PRIMARY KEY AUTOINCREMENT, StockDate DATETIME, ProductName TEXT, Quantity INTEGER);
CREATE TABLE Temp_Stock (ID INTEGER PRIMARY KEY AUTOINCREMENT, ProductName TEXT, TotalQuantity INTEGER);
CREATE TABLE Users (Username TEXT PRIMARY KEY);
INSERT INTO Registration (UserName, UserType, User_Password, NameOfuser, JoiningDate) VALUES ('admin', 'Admin', 'admin', 'Administrator', '2026-01-01 00:00:00');
