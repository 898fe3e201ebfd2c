-- Schema of Database/DBMain.accdb, with the rows the program needs to start. The build makes the
-- database from this file where there is none. Dates are kept as the text the forms send.
CREATE TABLE tblMainView (sheetNo TEXT PRIMARY KEY, entryDate TEXT, compName TEXT, firstName TEXT,
    lastName TEXT, phoneNo TEXT, mobileNo TEXT, email TEXT, city TEXT, pincode TEXT, address TEXT,
    repType TEXT, state TEXT, equiType TEXT, brandName TEXT, modelNo TEXT, serialIMEI TEXT,
    estiment TEXT, nonCompliance TEXT, accessoriesDelivered TEXT, defectReport TEXT,
    generalStatement TEXT, closingDate TEXT, caseClose BOOLEAN NOT NULL DEFAULT 0);
CREATE TABLE tblContactBook (ID INTEGER PRIMARY KEY AUTOINCREMENT, CompanyName TEXT, FirstName TEXT,
    LastName TEXT, PhoneNumber TEXT, MobileNumber TEXT, EmailAddress TEXT, City TEXT, Pincode TEXT,
    LocalAddress TEXT);
CREATE TABLE tblStateView (state TEXT);
CREATE TABLE tblEquiType (equiType TEXT);
CREATE TABLE tblRepairType (repairType TEXT);
CREATE TABLE tblBrandName (brandName TEXT);
CREATE TABLE tblModelNo (modelNo TEXT);
CREATE TABLE tblSearchType (searchType TEXT);
-- The fifth state is the one a closed case takes, the eleventh the toolbar's show-all entry.
INSERT INTO tblStateView VALUES ('Received'), ('Diagnosing'), ('Awaiting Approval'),
    ('Waiting for Parts'), ('Returned'), ('Under Repair'), ('Ready for Delivery'),
    ('Sent to Vendor'), ('Not Repairable'), ('Cancelled'), ('All');
