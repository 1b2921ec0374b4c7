-- The program's database: the seven tables of DatabaseDataSet, each key autoincrementing.
CREATE TABLE Company (CompanyNum INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT);
CREATE TABLE Customer (CustomerNum INTEGER PRIMARY KEY AUTOINCREMENT, CompanyNum INTEGER, Name TEXT, Address1 TEXT, Address2 TEXT, City TEXT, State TEXT, PostalCodeZip TEXT, Country TEXT, Contact TEXT, GroupCode TEXT, CreditLimit INTEGER, Hold TEXT, TermsCode TEXT, Phone TEXT, Fax TEXT, Email TEXT, WebAddress TEXT, Status INTEGER);
CREATE TABLE Invoice (InvoiceNum INTEGER PRIMARY KEY AUTOINCREMENT, CustomerNum INTEGER, InvoiceDate DATETIME, DueDate DATETIME, TermsCode TEXT, SalesRep TEXT, Remarks TEXT, SubTotal INTEGER, Salestax INTEGER, Shipping INTEGER, Misc INTEGER, Discount INTEGER, GrandTotal INTEGER, Items TEXT, Paid TEXT);
CREATE TABLE Payment (PaymentNum INTEGER PRIMARY KEY AUTOINCREMENT, PaymentDate DATETIME, DueDate DATETIME, CheckNum TEXT, Amount INTEGER, CustomerNum INTEGER);
CREATE TABLE CallLog (CallNum INTEGER PRIMARY KEY AUTOINCREMENT, CustomerNum INTEGER, Caller TEXT, Date DATETIME, Time TEXT, Remarks TEXT);
CREATE TABLE ActionRequired (ActionNum INTEGER PRIMARY KEY AUTOINCREMENT, CustomerNum INTEGER, Type TEXT, EntryDate DATETIME, EntryTime TEXT);
CREATE TABLE Item (ItemNum INTEGER PRIMARY KEY AUTOINCREMENT, Description TEXT, Quantity INTEGER, Cost INTEGER, Price INTEGER);
