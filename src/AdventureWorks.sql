-- Stands in for SQL Server's AdventureWorks database, which can't be had here: the few
-- AdventureWorks-shaped tables that the reports' TableAdapters read, with a small made-up sample.
-- Make the database with: sqlite3 AdventureWorks.db < src/AdventureWorks.sql

CREATE TABLE CountryRegion (
    CountryRegionCode TEXT NOT NULL PRIMARY KEY,
    Name TEXT NOT NULL
);

CREATE TABLE StateProvince (
    StateProvinceID INTEGER NOT NULL PRIMARY KEY,
    StateProvinceCode TEXT NOT NULL,
    CountryRegionCode TEXT NOT NULL REFERENCES CountryRegion (CountryRegionCode),
    Name TEXT NOT NULL
);

CREATE TABLE Address (
    AddressID INTEGER NOT NULL PRIMARY KEY,
    AddressLine1 TEXT NOT NULL,
    City TEXT NOT NULL,
    StateProvinceID INTEGER NOT NULL REFERENCES StateProvince (StateProvinceID),
    PostalCode TEXT NOT NULL
);

CREATE TABLE Vendor (
    VendorID INTEGER NOT NULL PRIMARY KEY,
    Name TEXT NOT NULL,
    AddressID INTEGER NOT NULL REFERENCES Address (AddressID)
);

INSERT INTO CountryRegion (CountryRegionCode, Name) VALUES
    ('DE', 'Germany'),
    ('FR', 'France'),
    ('US', 'United States');

INSERT INTO StateProvince (StateProvinceID, StateProvinceCode, CountryRegionCode, Name) VALUES
    (1, 'AK', 'US', 'Alaska'),
    (2, 'AL', 'US', 'Alabama'),
    (3, 'AZ', 'US', 'Arizona'),
    (4, 'CA', 'US', 'California'),
    (5, 'WA', 'US', 'Washington'),
    (6, 'BY', 'DE', 'Bayern'),
    (7, 'HE', 'DE', 'Hessen'),
    (8, 'HH', 'DE', 'Hamburg'),
    (9, 'NW', 'DE', 'Nordrhein-Westfalen'),
    (10, '75', 'FR', 'Seine (Paris)');

INSERT INTO Address (AddressID, AddressLine1, City, StateProvinceID, PostalCode) VALUES
    (1, '1201 Camelback Road', 'Phoenix', 3, '85016'),
    (2, '88 Speedway Boulevard', 'Tucson', 3, '85705'),
    (3, '410 Van Buren Street', 'Phoenix', 3, '85003'),
    (4, '9 Mill Avenue', 'Tempe', 3, '85281'),
    (5, '2500 Sunset Boulevard', 'Los Angeles', 4, '90026'),
    (6, '75 Harbor Drive', 'San Diego', 4, '92101'),
    (7, '1400 Pike Street', 'Seattle', 5, '98101'),
    (8, '30 Kaiserstrasse', 'Frankfurt', 7, '60311'),
    (9, '5 Marienplatz', 'Munich', 6, '80331'),
    (10, '12 Domkloster', 'Cologne', 9, '50667'),
    (11, '40 Koenigsallee', 'Dusseldorf', 9, '40212'),
    (12, '3 Jungfernstieg', 'Hamburg', 8, '20354'),
    (13, '700 Fourth Avenue', 'Anchorage', 1, '99501'),
    (14, '20 Morris Avenue', 'Birmingham', 2, '35203'),
    (15, '15 Rue de Rivoli', 'Paris', 10, '75004');

INSERT INTO Vendor (VendorID, Name, AddressID) VALUES
    (1, 'Desert Trail Cycles', 1),
    (2, 'Saguaro Bike Parts', 2),
    (3, 'Copper State Wheels', 3),
    (4, 'Mesa Frame Works', 4),
    (5, 'Pacific Chain Supply', 5),
    (6, 'Harbor Sport Goods', 6),
    (7, 'Evergreen Components', 7),
    (8, 'Main Rad Handel', 8);
