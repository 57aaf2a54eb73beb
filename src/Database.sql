-- The program's database. The build runs this script through sqlite3 to make Database.accdb
-- beside the program when none is there; the setting DatabaseConnectionString names that file.
-- Columns stand in the order the grids' double-click handlers read them; each table's key is
-- the AutoNumber column of its typed dataset.

CREATE TABLE Customers (
    companyid INTEGER PRIMARY KEY AUTOINCREMENT,
    companyname TEXT, title TEXT, firstname TEXT, middlename TEXT, surname TEXT, street TEXT,
    city TEXT, zipcode TEXT, country TEXT, telephone TEXT, mobile TEXT, website TEXT,
    billingaccount TEXT, gender TEXT, maritalstatus TEXT, noofemployees TEXT, orders TEXT,
    details TEXT
);

CREATE TABLE Invoices (
    customerid INTEGER PRIMARY KEY AUTOINCREMENT,
    invoicenumber TEXT, billtoparty TEXT, billtopartyaddress TEXT, billtopartycity TEXT,
    billtopartycountry TEXT, dateinvoices TEXT, duedate TEXT, shiptoparty TEXT,
    shiptopartyaddress TEXT, shiptopartycity TEXT, shiptopartycountry TEXT, nameoftheproduct TEXT,
    description TEXT, createdby TEXT, ponumber TEXT, quantity TEXT, unitammount TEXT,
    taxpercentage TEXT, totalammount TEXT, alreadypaid TEXT, additionalinfo TEXT, addscan TEXT,
    scanpreview TEXT, status TEXT
);

CREATE TABLE Inventory (
    itemid INTEGER PRIMARY KEY AUTOINCREMENT,
    nameinventory TEXT, internaldescription TEXT, code TEXT, manufacturer TEXT, category TEXT,
    purchaseunitprice TEXT, margin TEXT, sellingprice TEXT, profitmargin TEXT, tax TEXT,
    currency1 TEXT, quantity TEXT, picture TEXT, datemodified TEXT, endofwarranty TEXT,
    countryoforigin TEXT, warehouse TEXT, location TEXT, submitedby TEXT
);

-- The Admin zone's cell click reads the last three columns, 26 to 28.
CREATE TABLE Employees (
    employeeid INTEGER PRIMARY KEY AUTOINCREMENT,
    firstname TEXT, middlename TEXT, surname TEXT, jobposition TEXT, email TEXT, country TEXT,
    personalnumber TEXT, businessnumber TEXT, contractsince TEXT, isactive TEXT,
    contractofindefiniteduration TEXT, endofcontract TEXT, bruttoincome TEXT, costpermonth TEXT,
    managersname TEXT, location TEXT, department TEXT, fulltimeparttime TEXT, maritalstatus TEXT,
    sex TEXT, bankaccountnumber TEXT, socialsecuritynumber TEXT, pernamentaddress TEXT,
    correspondenceaddress TEXT, picture TEXT, accessright TEXT, username TEXT, password TEXT
);

CREATE TABLE Expenses (
    expenseID INTEGER PRIMARY KEY AUTOINCREMENT,
    expense TEXT, quantity TEXT, typeofexpense TEXT, ammount TEXT, tax TEXT, paidto TEXT,
    paidtopartyaccountnumber TEXT, adress TEXT, city TEXT, country TEXT, datereceived TEXT,
    DueDate TEXT, nameoftheproduct TEXT, createdby TEXT, receivedinvoicenumber TEXT, addscan TEXT,
    regularadhocexpense TEXT
);

-- Button58 keeps the chosen database file's path in the row whose dbid is '1'.
CREATE TABLE Dbpath (
    dbid TEXT PRIMARY KEY,
    path1 TEXT
);
INSERT INTO Dbpath (dbid) VALUES ('1');

-- The login's accounts; README names the starting one.
CREATE TABLE tbl_user (
    username TEXT PRIMARY KEY,
    password TEXT
);
INSERT INTO tbl_user (username, password) VALUES ('admin', 'admin');
