-- Schema and seed data of the EasySelling database; the OleDb stand-in runs it when the database file is missing.
CREATE TABLE tblClients (Client_ID INTEGER PRIMARY KEY AUTOINCREMENT, Client_Name TEXT, Contact_Person TEXT, Title TEXT, Address_Line1 TEXT, Address_Line2 TEXT, city TEXT, state TEXT, zipcode TEXT, Remarks TEXT, CellPhoneNumber TEXT, PhoneNumber TEXT, Fax TEXT, EmailAddress TEXT);
CREATE TABLE tblSalesRep (ID INTEGER PRIMARY KEY AUTOINCREMENT, SalesRep_Name TEXT, SalesRep_Title TEXT, Address_Line1 TEXT, Address_Line2 TEXT, city TEXT, state TEXT, zipcode TEXT, PhoneNumber TEXT, CellPhoneNumber TEXT, Fax TEXT, EmailAddress TEXT, CompanyName TEXT);
CREATE TABLE tblInstallDecide (First_Time TEXT);
CREATE TABLE tblStandardExpectations (Expectations TEXT);
CREATE TABLE tblStandardSolutions (Solutions TEXT);
CREATE TABLE tblClientExpectations (Client_ID INTEGER, selected BOOLEAN, Expectation TEXT);
CREATE TABLE tblClientSolutions (Client_ID INTEGER, selected BOOLEAN, Solution TEXT);
CREATE TABLE tblProductUsageAndCompAnalysis (Client_ID INTEGER PRIMARY KEY, Type_Of_Industry TEXT,
  Is_ComputerPaper_Used BOOLEAN, ComPaperOrdFreq TEXT, ComPaperOrdValue DECIMAL, ComPaperCurrProvider TEXT,
  Is_CopyPaper_Used BOOLEAN, CopyPaperOrdFreq TEXT, CopyPaperOrdValue DECIMAL, CopyPaperCurrProvider TEXT,
  Is_GelInkPen_Used BOOLEAN, GelInkPenOrdFreq TEXT, GelInkPenOrdValue DECIMAL, GelInkPenCurrProvider TEXT,
  Is_HighLighter_Used BOOLEAN, HighLighterOrdFreq TEXT, HighLighterOrdValue DECIMAL, HighLighterCurrProvider TEXT,
  Is_ScotchTape_Used BOOLEAN, ScotchTapeOrdFreq TEXT, ScotchTapeOrdValue DECIMAL, ScotchTapeCurrProvider TEXT,
  Is_GlueStics_Used BOOLEAN, GlueSticsOrdFreq TEXT, GlueSticsOrdValue DECIMAL, GlueSticsCurrProvider TEXT,
  General_Comments TEXT, UsedOurProductsBefore TEXT, AnnualTurnOver TEXT);
INSERT INTO tblInstallDecide VALUES ('Y');
INSERT INTO tblStandardExpectations VALUES ('Lower prices'), ('Faster delivery'), ('Better quality');
INSERT INTO tblStandardSolutions VALUES ('Volume discount'), ('Next-day delivery'), ('Premium product line');
