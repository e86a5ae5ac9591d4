-- Schema of both price book files (C:\sncdb\SNCENTDB.mdb and C:\pricebook\PRICEBOOK.mdb).
CREATE TABLE IF NOT EXISTS ItemHeader (
    ItemNumber INTEGER PRIMARY KEY,
    PluNumber TEXT,
    UPCCode TEXT,
    ItemDescription TEXT,
    GroupNumber TEXT,
    ProductGroupNumber TEXT,
    GroupID TEXT,
    ActionFLag TEXT,
    VATCategory TEXT,
    ItemTypeFlag TEXT,
    AL TEXT
);
CREATE TABLE IF NOT EXISTS RetailPrice (
    RecordID INTEGER PRIMARY KEY AUTOINCREMENT,
    ItemNumber TEXT,
    SPNumber TEXT,
    SPSize TEXT,
    SPdescription TEXT,
    SPCost TEXT,
    SPRetail TEXT,
    Multiple TEXT,
    MultipleRetail TEXT,
    UPCCode TEXT
);
CREATE TABLE IF NOT EXISTS UserDefinedSupRecords (
    RecordNumber INTEGER PRIMARY KEY AUTOINCREMENT,
    ItemNumber TEXT,
    UserDefinedRecordNumber TEXT,
    UserDefinedFieldType TEXT,
    UserDefinedFieldDescriptor TEXT,
    UserDefinedFieldValue TEXT
);
