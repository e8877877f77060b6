-- The Northwind tables that the model maps, for PostgreSQL standing in for SQL Server.
CREATE SCHEMA dbo;

CREATE TABLE dbo."Customers" (
    "CustomerID" char(5) PRIMARY KEY,
    "CompanyName" varchar(40) NOT NULL,
    "ContactName" varchar(30),
    "ContactTitle" varchar(30),
    "Address" varchar(60),
    "City" varchar(15),
    "Region" varchar(15),
    "PostalCode" varchar(10),
    "Country" varchar(15),
    "Phone" varchar(24),
    "Fax" varchar(24),
    "Timestamp" bytea NOT NULL DEFAULT '\x0000000000000001'
);

CREATE TABLE dbo."Orders" (
    "OrderID" integer PRIMARY KEY,
    "CustomerID" char(5) REFERENCES dbo."Customers",
    "EmployeeID" integer,
    "OrderDate" timestamp,
    "RequiredDate" timestamp,
    "ShippedDate" timestamp,
    "ShipVia" integer,
    "Freight" numeric(19,4),
    "ShipName" varchar(40),
    "ShipAddress" varchar(60),
    "ShipCity" varchar(15),
    "ShipRegion" varchar(15),
    "ShipPostalCode" varchar(10),
    "ShipCountry" varchar(15),
    "Timestamp" bytea NOT NULL DEFAULT '\x0000000000000001'
);

CREATE TABLE dbo."Products" (
    "ProductID" integer PRIMARY KEY,
    "ProductName" varchar(40) NOT NULL,
    "SupplierID" integer,
    "CategoryID" integer,
    "QuantityPerUnit" varchar(20),
    "UnitPrice" numeric(19,4),
    "UnitsInStock" smallint,
    "UnitsOnOrder" smallint,
    "ReorderLevel" smallint,
    "Discontinued" boolean NOT NULL
);

CREATE TABLE dbo."Order Details" (
    "OrderID" integer REFERENCES dbo."Orders",
    "ProductID" integer REFERENCES dbo."Products",
    "UnitPrice" numeric(19,4) NOT NULL,
    "Quantity" smallint NOT NULL,
    "Discount" real NOT NULL,
    "Timestamp" bytea NOT NULL DEFAULT '\x0000000000000001',
    PRIMARY KEY ("OrderID", "ProductID")
);

INSERT INTO dbo."Customers" ("CustomerID", "CompanyName", "ContactName", "ContactTitle", "City", "Country") VALUES
    ('ALFKI', 'Alfreds Futterkiste', 'Maria Anders', 'Sales Representative', 'Berlin', 'Germany'),
    ('ANATR', 'Ana Trujillo Emparedados y helados', 'Ana Trujillo', 'Owner', 'México D.F.', 'Mexico'),
    ('ANTON', 'Antonio Moreno Taquería', 'Antonio Moreno', 'Owner', 'México D.F.', 'Mexico');

INSERT INTO dbo."Orders" ("OrderID", "CustomerID", "EmployeeID", "OrderDate", "ShipVia", "Freight", "ShipName", "ShipCity", "ShipCountry") VALUES
    (10643, 'ALFKI', 6, '1997-08-25', 1, 29.46, 'Alfreds Futterkiste', 'Berlin', 'Germany');

INSERT INTO dbo."Products" ("ProductID", "ProductName", "SupplierID", "CategoryID", "QuantityPerUnit", "UnitPrice", "UnitsInStock", "Discontinued") VALUES
    (28, 'Rössle Sauerkraut', 12, 7, '25 - 825 g cans', 45.60, 26, true);

INSERT INTO dbo."Order Details" ("OrderID", "ProductID", "UnitPrice", "Quantity", "Discount") VALUES
    (10643, 28, 45.60, 15, 0.25);
