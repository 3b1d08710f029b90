-- The Customers table that CustomersBO reads, with a handful of sample customers.
-- Mixed-case column names are quoted so that the form's bindings find them by name.
DROP TABLE IF EXISTS Customers;

CREATE TABLE Customers (
    cust_pk serial PRIMARY KEY,
    "cust_Company" text,
    "cust_Prefix" text,
    "cust_FirstName" text,
    "cust_MiddleName" text,
    "cust_LastName" text,
    "cust_Suffix" text,
    "cust_Address1" text,
    "cust_Address2" text,
    "cust_City" text,
    "cust_State" text,
    "cust_Postal" text,
    "cust_Country" text,
    "cust_Email" text,
    "cust_PhoneDay" text,
    "cust_PhoneDayType" text,
    "cust_PhoneNight" text,
    "cust_PhoneNightType" text,
    "cust_Created" timestamp,
    "cust_Version" integer
);

INSERT INTO Customers ("cust_Company", "cust_Prefix", "cust_FirstName", "cust_MiddleName", "cust_LastName", "cust_Suffix",
    "cust_Address1", "cust_Address2", "cust_City", "cust_State", "cust_Postal", "cust_Country", "cust_Email",
    "cust_PhoneDay", "cust_PhoneDayType", "cust_PhoneNight", "cust_PhoneNightType", "cust_Created", "cust_Version") VALUES
('Northwind Traders', 'Mr.', 'James', 'Allen', 'Whitaker', NULL, '12 Harbor Road', NULL, 'Portland', 'OR', '97201', 'USA', 'james@northwind.example', '503-555-0101', 'Work', '503-555-0102', 'Home', '2024-01-15 09:30:00', 1),
('Blue Ridge Supply', 'Ms.', 'Maria', NULL, 'Delgado', NULL, '400 Summit Ave', 'Suite 2', 'Asheville', 'NC', '28801', 'USA', 'maria@blueridge.example', '828-555-0110', 'Work', NULL, NULL, '2024-02-03 14:05:00', 1),
('Lakeside Books', 'Dr.', 'Henry', 'Paul', 'Okafor', 'Jr.', '9 Shore Lane', NULL, 'Madison', 'WI', '53703', 'USA', 'henry@lakeside.example', '608-555-0123', 'Mobile', '608-555-0124', 'Home', '2024-03-21 11:00:00', 2),
('Prairie Tools', 'Mrs.', 'Susan', 'Kay', 'Lindqvist', NULL, '77 Grain Street', NULL, 'Omaha', 'NE', '68102', 'USA', 'susan@prairie.example', '402-555-0130', 'Work', NULL, NULL, '2024-04-08 08:45:00', 1),
('Harbor Marine', 'Mr.', 'Tom', NULL, 'Brennan', NULL, '3 Dock Street', NULL, 'Halifax', 'NS', 'B3H 1A1', 'Canada', 'tom@harbor.example', '902-555-0141', 'Work', '902-555-0142', 'Mobile', '2024-05-30 16:20:00', 3),
('Alpine Outfitters', 'Ms.', 'Anna', 'Maria', 'Gruber', NULL, 'Bahnhofstrasse 5', NULL, 'Innsbruck', 'Tirol', '6020', 'Austria', 'anna@alpine.example', '0512-555-015', 'Work', NULL, NULL, '2024-06-12 10:10:00', 1),
('Sunrise Bakery', 'Mr.', 'Kenji', NULL, 'Watanabe', NULL, '21 Orchard Way', NULL, 'San Jose', 'CA', '95112', 'USA', 'kenji@sunrise.example', '408-555-0160', 'Work', '408-555-0161', 'Home', '2024-07-04 07:00:00', 1),
('Redwood Legal', 'Ms.', 'Claire', 'Louise', 'Fontaine', 'Esq.', '88 Court Plaza', 'Floor 4', 'Sacramento', 'CA', '95814', 'USA', 'claire@redwood.example', '916-555-0170', 'Work', NULL, NULL, '2024-08-19 13:15:00', 2);
