-- The host database's schema, in its plainest form for SQLite: the tables and columns that the
-- library's SQL reads. ActiveLogin is -1 for true, as in Access.
CREATE TABLE company (
    name TEXT,
    shortName TEXT,
    address1 TEXT,
    address2 TEXT,
    city TEXT,
    state TEXT,
    phone1 TEXT,
    phone2 TEXT,
    email TEXT,
    rdlog TEXT
);

CREATE TABLE Operator (
    UserName TEXT,
    ActiveLogin INTEGER,
    LastLoginDate DATETIME
);
