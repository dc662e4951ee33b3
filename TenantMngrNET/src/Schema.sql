-- The program's database: every table and column that the plain SQL of its forms reads or writes,
-- made as a SQLite file (Data Source=<file>) in place of the Access database. Types follow how the
-- code treats each column: INT = Access Long (read as Integer), INTEGER PRIMARY KEY = AutoNumber,
-- MONEY = Currency (Decimal), DOUBLE = Double, DATETIME = Date/Time, BIT = Yes/No, TEXT = Text.
-- SQL hidden in the string table can't be known, so its tables and columns are not here.

-- ManageProperty: PROPERTY is EditProperty's Properties under another name (its property rows, not
-- ManageUnits' unit rows); BuildingType has no column there, and a delete reaches Properties
CREATE VIEW PROPERTY AS SELECT PropertyID AS PropID, NULL AS BuildingType, Address, Status AS Type,
    PropertyName AS BuildingName FROM Properties WHERE UnitCodeNumber IS NULL;
CREATE TRIGGER PROPERTY_Delete INSTEAD OF DELETE ON PROPERTY
BEGIN DELETE FROM Properties WHERE PropertyID = OLD.PropID; END;
CREATE TABLE TENANT (TenantID INTEGER PRIMARY KEY);
CREATE TABLE TenantRight (TenantID INT, PropID INT);

-- EditProperty (PropertyID ... Manager) and ManageUnits (PropertyNumber ... UnitCodeNumber)
CREATE TABLE Properties (PropertyID INTEGER PRIMARY KEY, PropertyName TEXT, Address TEXT, Address2 TEXT,
    City TEXT, State TEXT, ZipCode TEXT, Description TEXT, WorkPhone TEXT, FaxPhone TEXT, Status TEXT,
    Comments TEXT, ManagerPhone TEXT, Manager TEXT,
    PropertyNumber TEXT, PropertyStreetName TEXT, UnitCode TEXT, DateIn DATETIME, VisitDate DATETIME,
    DamageFound TEXT, UnitCodeNumber INT);
CREATE TABLE SSCU (Code TEXT, GenericDescr TEXT);

-- ManageUnits
CREATE TABLE Units (PropertyNumber TEXT, unitcodenumber INT);
CREATE TABLE Visits (VisitID INTEGER PRIMARY KEY, unitcodenumber INT, PropertyNumber TEXT);
CREATE TABLE HistoryMonitoring (HistoryID INTEGER PRIMARY KEY, VisitID INT, unitcodenumber INT);
CREATE TABLE DamagePictures (HistoryID INT, unitcodenumber INT);

-- EditOccup (RowNum, DataComplete) and Adjustments (TenantUnit ... NetID)
CREATE TABLE Tenants (RowNum INTEGER PRIMARY KEY, DataComplete INT,
    TenantUnit INT, whichstatus INT, Lastname TEXT, Firstname TEXT, NetID INT);

-- EditOccup
CREATE TABLE Occupants (RowNum INTEGER PRIMARY KEY, TenRowNum INT, TenName TEXT, OccupFirstName TEXT,
    OccupLastName TEXT, OccupDateAdded DATETIME, OccupAddr TEXT, OccupAddrSt INT, OccupDataComplete INT,
    OccupAddr2 TEXT, OccupCity TEXT, OccupAddrCountry TEXT, OccupAddrZip TEXT, OccupHmPhone TEXT,
    OccupWkPhone TEXT, OccupEmpName TEXT, OccupEmpAddr TEXT, OccupEmpCity TEXT, OccupEmpCountry TEXT,
    OccupEmpZip TEXT, OccupAuto1 TEXT, OccupAuto2 TEXT, OccupLicense1 TEXT, OccupLicense2 TEXT,
    OccupDrvLic TEXT, OccupNotes TEXT, OccupSSN TEXT, OccupBirthdate DATETIME, OccupLeaseSignDate DATETIME,
    OccupSex TEXT, OccupMoveInDate DATETIME, OccupMoveOutDate DATETIME, OccupReferal DOUBLE);
CREATE TABLE OccupProfile (OccupRowNum INT, Profile1 TEXT, Profile2 TEXT, Profile3 TEXT, Profile4 TEXT,
    Profile5 TEXT, Profile6 TEXT, Profile7 TEXT, DateAdded DATETIME, DateChanged DATETIME);
CREATE TABLE Xref (tablenum INT, keyid INT, value1 TEXT, value2 DOUBLE, value3 TEXT);
CREATE TABLE Addr_State (Code INT);

-- MoveTenantIn (Person also holds export's person_uid and PersonName: Access names ignore case)
CREATE TABLE EstatePropr (DordeTiaID INTEGER PRIMARY KEY, OfficialName TEXT);
CREATE TABLE AppUnit (DordeTiaID INT, MeterID INT, UnitID INT, Unit TEXT);
CREATE TABLE RentalLease (DordeTiaID INT, LeasePeriod INT, LeaseBegins DATETIME, LeaseEnds DATETIME,
    InitiatedDate DATETIME);
CREATE TABLE Person (DordeTiaID INT, BillingID INT, StatusID INT, LeasePeriod INT, LeaseBegins DATETIME,
    LeaseEnds DATETIME, Description TEXT, Type TEXT, Amount MONEY, PaidDate DATETIME, DueDate DATETIME,
    person_uid INT, PersonName TEXT);
CREATE TABLE NewDue (DordeTiaID INT, PersonID INT, DueDate DATETIME, DueType TEXT, Amount MONEY);
CREATE TABLE EstateUnits (DordeTiaID INT, UnitRent MONEY, SecDeposit MONEY);

-- MoveTenantOut
CREATE TABLE AdvPayment (TenantID INT, OccupID INT, DoneDate DATETIME, Paid MONEY, RegBalance MONEY);
CREATE TABLE Occupation (TenantID INT, OccupID INT, TenantOccupID INT, RegBalance MONEY, TotalPayment MONEY,
    OddBalTotalPayment MONEY, MonthPayment MONEY, ODDMonthPayment MONEY, FloorPayment MONEY,
    ParkingPayment MONEY, MiscPayment MONEY, SafePayment MONEY, LaundryPayment MONEY, PreviousBalance MONEY);
CREATE TABLE NotesDetail (TempNoteID INT, OccupID INT, SortDate DATETIME, Details TEXT, Amount MONEY);

-- LeaseRenewal
CREATE TABLE PropertyInfo (Property_ID TEXT, Property_Code TEXT);
CREATE TABLE MemberInfo (Property_ID TEXT, Lessee_ID INT, First_Name TEXT, Last_Name TEXT);
CREATE TABLE LeaseInfo (Lessee_ID INT, LeaseID INT, LeaseTerm INT, StartDate DATETIME, ExpireDate DATETIME,
    RentAmt MONEY, DepositAmt MONEY, PetDepositAmt MONEY);
CREATE TABLE DetailInfo (Lessee_ID INT, LeaseID INT, LeaseTerm INT, StartDate DATETIME, ExpireDate DATETIME,
    LeaseApproved DATETIME, LeaseImplement DATETIME, RentAmt MONEY, DepositAmt MONEY, PetDepositAmt MONEY);

-- Adjustments (chargesTenantID ... TransactionType) and ApplyCharges (ChargeID ... Enddate)
CREATE TABLE Unit (id INTEGER PRIMARY KEY, PropId INT, UnitTag TEXT);
CREATE TABLE Charges (ChargeID INTEGER PRIMARY KEY, FeeID INT, Amount MONEY, ChargeDate DATETIME,
    Enddate DATETIME, chargesTenantID INT, chargesProperty INT, ChargeType TEXT, TransactionType TEXT);

-- ApplyCharges; qryIndividuals is a saved query in Access whose source isn't known: a table with
-- the columns ApplyCharges reads stands in for it
CREATE TABLE Fees (FeeID INTEGER PRIMARY KEY, Name TEXT, FeeName TEXT, CurrentBalance MONEY, Step DOUBLE,
    StepStarted DATETIME);
CREATE TABLE UserActivtyLogs (LogDate DATETIME, UserName TEXT, Activity TEXT);
CREATE TABLE qryIndividuals (TenantID INT, Name TEXT, LastName TEXT);

-- MonthlyCredit
CREATE TABLE Propertytbl (Pname TEXT, CompanyCode TEXT);
CREATE TABLE Unittbl (ID INTEGER PRIMARY KEY, PropertyName TEXT, UnitNum TEXT, Unit TEXT);
CREATE TABLE MRentTbl (ID INTEGER PRIMARY KEY);

-- RentRoll (its main query is T-SQL and fails)
CREATE TABLE Rent_Roll (UnitID INT, Add_Sub TEXT, RentAmt MONEY, Tenant_Name TEXT);

-- Security
CREATE TABLE security_tbl (system_id INTEGER PRIMARY KEY, firstname TEXT, surname TEXT, username TEXT,
    password TEXT, modulelist TEXT);

-- Export
CREATE TABLE cashtransactions (date DATETIME, amount MONEY, num TEXT, memo TEXT, transType INT,
    displayorder INT, createdon DATETIME, accountid INT, person_uid INT, unt_uid INT);
CREATE TABLE cashaccounts (accountid INTEGER PRIMARY KEY, accountname TEXT, balance MONEY);
CREATE TABLE work_hud (unt_uid INT, hud TEXT);

-- ManageVendor
CREATE TABLE Vendors (ID INTEGER PRIMARY KEY, CompanyName TEXT, VendorName TEXT, Phone TEXT, NoteDebt TEXT,
    CurrentDebt MONEY);

-- ManageInventory
CREATE TABLE tblInventory (InventoryID INTEGER PRIMARY KEY, ProductName TEXT, Category TEXT,
    Description TEXT, Supplier INT, Quantity INT);
CREATE TABLE tblSupplier (SupplierID INTEGER PRIMARY KEY, SupplierName TEXT);

-- AddItem
CREATE TABLE Inventory (InventoryId INTEGER PRIMARY KEY, ItemName TEXT, Description TEXT, Price MONEY,
    Toss INT);

-- ManagePurchaseOrder
CREATE TABLE tblPurchaseOrder (Auto_Id INTEGER PRIMARY KEY, strPONumber INT, [Customer ID] INT, Amount MONEY,
    dateAdded DATETIME, dateRequired DATETIME);
CREATE TABLE tblCustomer (strID INT, strCustName TEXT);
CREATE TABLE tblPurchaseOrderItem (strPONumber INT);

-- PurchaseOrderForm (its fn_ stored procedures are not here and fail)
CREATE TABLE data_property (propertyId INTEGER PRIMARY KEY, placeno TEXT, year TEXT, active TEXT,
    address1 TEXT, address2 TEXT, city TEXT, state TEXT, zip TEXT, phone TEXT, fax TEXT);
CREATE TABLE data_vendor (vendorId INTEGER PRIMARY KEY, vendorName TEXT, active TEXT, vendorPno INT,
    vendorAdd1 TEXT, vendorAdd2 TEXT, city TEXT, state TEXT, zip TEXT, Description TEXT, salesTax MONEY,
    other MONEY, shipping MONEY, propertyId INT, shippedVia TEXT, Terms TEXT, fOB TEXT,
    orderDate DATETIME, requireDate DATETIME, promisedDate DATETIME, priority INT, activeFlag BIT);
CREATE TABLE data_vendorItem (vendorId INT, vendorName TEXT, itemId TEXT, Description TEXT, price MONEY,
    unit DOUBLE, amount MONEY);
CREATE TABLE data_company (companyName TEXT, address1 TEXT, address2 TEXT, city TEXT, state TEXT, zip TEXT,
    companyPhone TEXT, companyFax TEXT);

-- ManageWorkOrder
CREATE TABLE Workorders (WorkOrderID INTEGER PRIMARY KEY, taken TEXT, PropertyID INT, LastIntHist TEXT,
    RoutineCode TEXT, DateCreated DATETIME, DoNotExceed DATETIME, Finished DATETIME, Called DATETIME,
    Printed DATETIME, ClientContactID INT);
CREATE TABLE Contacts (ContactID INTEGER PRIMARY KEY, PropertyID INT, PropGuid TEXT, Company TEXT);
CREATE TABLE WorkOrderScope (WorkOrderNumID INT);
