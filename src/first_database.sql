-- Schema and seed data of first_database, the database that open_database.vb names.
-- The code reads columns by position, so each table keeps its columns in this order.
-- It writes deadlines as 'dd/MM/yyyy' text.
ALTER DATABASE first_database SET DateStyle = 'ISO, DMY';

CREATE TABLE Customer_Table (
    Customer_ID INTEGER PRIMARY KEY,
    Customer_Name TEXT NOT NULL,
    Customer_Address TEXT NOT NULL,
    Customer_Phone TEXT NOT NULL,
    Customer_Email TEXT
);

CREATE TABLE Component_Table (
    Component_ID TEXT PRIMARY KEY,
    Component_Name TEXT NOT NULL,
    Cost NUMERIC NOT NULL,
    Component_Time NUMERIC NOT NULL -- seconds to make one piece
);

CREATE TABLE Order_Table (
    Order_ID INTEGER PRIMARY KEY,
    Customer_ID INTEGER NOT NULL,
    Deadline DATE NOT NULL,
    Component_ID TEXT NOT NULL,
    Quantity INTEGER NOT NULL,
    Test_Passed BOOLEAN NOT NULL DEFAULT FALSE,
    Number_Made INTEGER NOT NULL DEFAULT 0,
    Finished TEXT NOT NULL,
    Comments TEXT NOT NULL
);

-- The code reads SELECT * FROM Machine_Table row by row as machines 1 to 10, so the rows are
-- kept in a table of their own and Machine_Table shows them in Machine_ID order.
CREATE TABLE Machine_Rows (
    Machine_ID INTEGER PRIMARY KEY,
    Order_ID INTEGER NOT NULL DEFAULT 0,
    Number_To_Do INTEGER NOT NULL DEFAULT 0
);
CREATE VIEW Machine_Table AS SELECT * FROM Machine_Rows ORDER BY Machine_ID;

CREATE TABLE Login_Table (
    User_Name TEXT PRIMARY KEY,
    User_Password TEXT NOT NULL,
    Access_Level TEXT NOT NULL
);

INSERT INTO Customer_Table VALUES
    (0, 'Harlow Precision Ltd', '4 Mill Lane, Harlow', '01279 555010', 'orders@harlow.example'),
    (1, 'Fenwick Marine', '22 Quay Street, Hull', '01482 555020', NULL),
    (2, 'Birch Agricultural', 'Unit 7, Station Road, Ely', '01353 555030', 'buying@birch.example');

INSERT INTO Component_Table VALUES
    ('ISO4017-M8X40-A2', 'Hex bolt M8x40', 0.35, 90),
    ('ISO4032-M10-8-ZN', 'Hex nut M10', 0.12, 45),
    ('DIN912-M6X25-129', 'Socket cap screw M6x25', 0.28, 120),
    ('ISO7089-10-200HV', 'Washer 10mm', 0.05, 30);

INSERT INTO Order_Table VALUES
    (1, 0, CURRENT_DATE + 6, 'ISO4017-M8X40-A2', 6000, TRUE, 1000, '17%', 'None'),
    (2, 1, CURRENT_DATE + 30, 'DIN912-M6X25-129', 200, TRUE, 50, '25%', 'Rush if possible'),
    (3, 2, CURRENT_DATE + 60, 'ISO4032-M10-8-ZN', 100, FALSE, 0, '0%', 'None'),
    (4, 1, CURRENT_DATE + 10, 'ISO7089-10-200HV', 50, TRUE, 50, '100%', 'Delivered');

INSERT INTO Machine_Rows (Machine_ID, Order_ID, Number_To_Do) VALUES
    (1, 1, 2500), (2, 2, 150), (3, 1, 2500), (4, 0, 0), (5, 0, 0),
    (6, 0, 0), (7, 0, 0), (8, 0, 0), (9, 0, 0), (10, 0, 0);

INSERT INTO Login_Table VALUES
    ('manager', 'manager', 'Manager'),
    ('operator', 'operator', 'Operator'),
    ('guest', 'guest', 'Guest');
