-- The tables of the host program's data file that the library reads.
CREATE TABLE company (
    name TEXT,
    shortName TEXT,
    phone1 TEXT,
    phone2 TEXT,
    address1 TEXT,
    address2 TEXT,
    city TEXT,
    state TEXT,
    email TEXT,
    rdlog TEXT
);
CREATE TABLE Operator (
    UserName TEXT,
    ActiveLogin INTEGER,
    LastLoginDate DATETIME
);
