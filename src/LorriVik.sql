CREATE TABLE Account (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    User_name TEXT,
    Password TEXT
);
CREATE TABLE Inventory (
    ID TEXT PRIMARY KEY,
    Items TEXT,
    Category TEXT,
    Keyword TEXT,
    Amount TEXT,
    Grade TEXT,
    Date_in TEXT,
    Storage TEXT,
    Status TEXT,
    Price TEXT,
    Manufacturer TEXT,
    Website TEXT,
    Note TEXT
);
CREATE TABLE Company (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Company TEXT
);
INSERT INTO Company (Company) VALUES ('Click to input your company name.');
